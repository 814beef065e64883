Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.基礎体温プロジェクト.メインメニュー
        End Sub
    End Class
End Namespace
