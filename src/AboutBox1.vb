Public Class AboutBox1
    'Formロード：アセンブリ情報を表示
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            Label1.Text = .ProductName & vbCrLf & "バージョン " & .Version.ToString & vbCrLf & .Copyright & vbCrLf & .CompanyName
        End With
    End Sub

    '「OK」ボタン
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
