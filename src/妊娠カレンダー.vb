''' <summary>
''' Predicts ovulation days as the five days 16 down to 12 days before each expected period, where
''' period k starts k cycle lengths after the last period start. Load closes the form unless
''' メインメニュー.CheckKihon passes, then reads items 4 and 5 of Kihon.csv and builds 12 cycles, giving 60
''' dates in order. For example, 2026/11/20 with a 28-day cycle gives 2026/12/18, window
''' 12/02–12/06. The form shows the first period and first window, bolds all 60 dates and moves to
''' the first.
''' </summary>
Public Class 妊娠カレンダー
    '----------------------------------------------------------------------
    'オギノ式：次回月経予定日の16～12日前の5日間が排卵予定日
    '最終月経開始日から数えて cycles 周期分の排卵予定日を返す
    '----------------------------------------------------------------------
    Function 排卵予定日(ByVal 最終月経開始日 As Date, ByVal 月経周期 As Integer, ByVal cycles As Integer) As List(Of Date)
        Dim days As New List(Of Date)
        For cycle As Integer = 1 To cycles
            Dim 次回月経予定日 As Date = 最終月経開始日.AddDays(月経周期 * cycle)
            For i As Integer = 16 To 12 Step -1
                days.Add(次回月経予定日.AddDays(-i))
            Next
        Next
        Return days
    End Function

    'Formロード：Kihon.csvの最終月経開始日と月経周期から計算して表示
    Private Sub 妊娠カレンダー_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If メインメニュー.CheckKihon() = False Then
            MsgBox("基本情報をすべて登録してください", MsgBoxStyle.Information)
            Me.Close()
            Return
        End If
        Dim kihon As String() = 基本情報.ReadKihon()
        Dim 最終月経開始日 As Date = CDate(kihon(4))
        Dim 月経周期 As Integer = CInt(kihon(5))
        Dim days As List(Of Date) = 排卵予定日(最終月経開始日, 月経周期, 12)
        lbl次回月経予定日.Text = "次回月経予定日：" & 最終月経開始日.AddDays(月経周期).ToString("yyyy/MM/dd")
        lbl排卵予定日.Text = "排卵予定日：" & days(0).ToString("yyyy/MM/dd") & "～" & days(4).ToString("yyyy/MM/dd")
        MonthCalendar1.BoldedDates = days.ToArray()
        MonthCalendar1.SetDate(days(0))
    End Sub
End Class
