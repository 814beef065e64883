''' <summary>
''' Stores and reloads eight profile items as one comma-separated line in Kihon.csv. The shared
''' ReadKihon reads only the first line and returns Nothing when the file is absent or empty, and
''' the calendar and graph forms also call it. Other forms read items by position in the Boxes
''' order: index 4 is the last period start, 5 the cycle length and 7 the base temperature. Load
''' fills at most eight boxes, even from a shorter line. Register collects the boxes in that same
''' order and rejects blanks, a non-date item 1 or 4, or a non-numeric item 2, 3, 5, 6 or 7. It then
''' overwrites the file and closes the form.
''' </summary>
Public Class 基本情報
    'Kihon.csvの項目順のテキストボックス
    Private Function Boxes() As TextBox()
        Return New TextBox() {txt名前, txt生年月日, txt身長, txt体重, txt最終月経開始日, txt月経周期, txt月経期間, txt基準体温}
    End Function

    '----------------------------------------------------------------------
    'Kihon.csvの先頭行を項目に分けて返す（ファイルがないか空ならNothing）
    '----------------------------------------------------------------------
    Shared Function ReadKihon() As String()
        If My.Computer.FileSystem.FileExists("Kihon.csv") = False Then Return Nothing
        Dim strKihon As String
        Using sr1 As New System.IO.StreamReader("Kihon.csv", System.Text.Encoding.Default)
            strKihon = sr1.ReadLine()
        End Using
        If strKihon Is Nothing Then Return Nothing
        Return strKihon.Split(","c)
    End Function

    'Formロード：登録済みの基本情報を表示
    Private Sub 基本情報_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim line As String() = ReadKihon()
        If line Is Nothing Then Return
        For i As Integer = 0 To Math.Min(7, line.Length - 1)
            Boxes()(i).Text = line(i)
        Next
    End Sub

    '----------------------------------------------------------------------
    '入力チェック：空欄なし、1と4は日付、2,3,5,6,7は数値
    '----------------------------------------------------------------------
    Function CheckInput(ByVal fields As String()) As Boolean
        For Each field As String In fields
            If field = "" Then Return False
        Next
        Return IsDate(fields(1)) And IsDate(fields(4)) And IsNumeric(fields(2)) And IsNumeric(fields(3)) And _
            IsNumeric(fields(5)) And IsNumeric(fields(6)) And IsNumeric(fields(7))
    End Function

    '「登録」ボタン
    Private Sub btn登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn登録.Click
        Dim fields As String() = Array.ConvertAll(Boxes(), Function(box) box.Text)
        If CheckInput(fields) = False Then
            MsgBox("すべての項目を正しく入力してください", MsgBoxStyle.Information)
            Return
        End If
        My.Computer.FileSystem.WriteAllText("Kihon.csv", String.Join(",", fields) & vbCrLf, False, System.Text.Encoding.Default)
        Me.Close()
    End Sub
End Class
