''' <summary>
''' Draws the chosen month's temperatures as a line chart directly on the form in Paint. Changing
''' the month only invalidates the form, so each repaint rereads Taion.csv and Kihon.csv. ReadMonth
''' keeps lines in that year and month keyed by day, so a later line for the same day replaces an
''' earlier one. X spreads day 1 through month end over x 50–650; for a 31-day month, day 16 gives
''' 50 + 15 × 20 = 350. Y maps 35.5–37.5 °C onto y 350–50 at 150 px per degree, so 36.5 lands at
''' 200. A red line marks item 7 of Kihon.csv when CheckKihon passes. Readings are dotted and joined
''' in day order only when there are at least two.
''' </summary>
Public Class 月間グラフ
    '----------------------------------------------------------------------
    'Taion.csvから指定した月の体温を読む（日→体温、同じ日は後の行が有効）
    '----------------------------------------------------------------------
    Function ReadMonth(ByVal month As Date) As Dictionary(Of Integer, Double)
        Dim taion As New Dictionary(Of Integer, Double)
        If My.Computer.FileSystem.FileExists("Taion.csv") Then
            For Each strTaion As String In System.IO.File.ReadAllLines("Taion.csv", System.Text.Encoding.Default)
                Dim line As String() = strTaion.Split(","c)
                Dim day As Date = CDate(line(0))
                If day.Year = month.Year And day.Month = month.Month Then taion(day.Day) = CDbl(line(1))
            Next
        End If
        Return taion
    End Function

    '年月が変わったら描き直す
    Private Sub dtp年月_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp年月.ValueChanged
        Me.Invalidate()
    End Sub

    '----------------------------------------------------------------------
    'グラフの描画：横は1日～月末（x 50～650）、縦は35.5～37.5℃（y 350～50）
    '----------------------------------------------------------------------
    Private Sub 月間グラフ_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics
        Dim days As Integer = Date.DaysInMonth(dtp年月.Value.Year, dtp年月.Value.Month)
        Dim X = Function(day As Integer) CSng(50 + (day - 1) * 600 / (days - 1))
        Dim Y = Function(t As Double) CSng(350 - (t - 35.5) * 150)
        For t As Double = 35.5 To 37.5 Step 0.5
            g.DrawLine(Pens.LightGray, 50, Y(t), 650, Y(t))
            g.DrawString(t.ToString("0.0"), Me.Font, Brushes.Black, 10, Y(t) - 6)
        Next
        For day As Integer = 1 To days
            g.DrawString(day.ToString, Me.Font, Brushes.Black, X(day) - 6, 355)
        Next
        '基準体温（Kihon.csvの8番目）
        If メインメニュー.CheckKihon() Then
            Dim kijun As Single = Y(CDbl(基本情報.ReadKihon()(7)))
            g.DrawLine(Pens.Red, 50, kijun, 650, kijun)
        End If
        Dim taion As Dictionary(Of Integer, Double) = ReadMonth(dtp年月.Value)
        Dim points As PointF() = (From day In taion.Keys Order By day Select New PointF(X(day), Y(taion(day)))).ToArray()
        If points.Length > 1 Then g.DrawLines(Pens.Blue, points)
        For Each p As PointF In points
            g.FillEllipse(Brushes.Blue, p.X - 3, p.Y - 3, 6, 6)
        Next
    End Sub
End Class
