''' <summary>
''' Appends one body-temperature reading per click to Taion.csv as a "date,value" line, with the
''' date written as yyyy/MM/dd (for example 2026/12/01,36.45) in the system default encoding. Input
''' is checked only with IsNumeric, which also rejects an empty box, and the box is cleared after
''' each append. Closing this form shows メインメニュー again.
''' </summary>
Public Class メインフレーム
    '----------------------------------------------------------------------
    '体温の入力チェック：空欄でなく数値であること
    '----------------------------------------------------------------------
    Function CheckTaion(ByVal strTaion As String) As Boolean
        Return IsNumeric(strTaion)
    End Function

    '「登録」ボタン：Taion.csvに「日付,体温」の行を追加
    Private Sub btn登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn登録.Click
        If CheckTaion(txt体温.Text) = False Then
            MsgBox("体温を数値で入力してください", MsgBoxStyle.Information)
            Return
        End If
        My.Computer.FileSystem.WriteAllText("Taion.csv", dtp日付.Value.ToString("yyyy/MM/dd") & "," & txt体温.Text & vbCrLf, True, System.Text.Encoding.Default)
        txt体温.Text = ""
    End Sub

    '閉じたらメインメニューに戻る
    Private Sub メインフレーム_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        メインメニュー.Show()
    End Sub
End Class
