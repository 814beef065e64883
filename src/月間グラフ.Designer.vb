<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 月間グラフ
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtp年月 = New DateTimePicker
        Me.SuspendLayout()
        '
        'dtp年月
        '
        Me.dtp年月.CustomFormat = "yyyy/MM"
        Me.dtp年月.Format = DateTimePickerFormat.Custom
        Me.dtp年月.Location = New Point(50, 15)
        Me.dtp年月.ShowUpDown = True
        Me.dtp年月.Size = New Size(120, 19)
        Me.dtp年月.TabIndex = 0
        '
        '月間グラフ
        '
        Me.BackColor = Color.White
        Me.ClientSize = New Size(700, 400)
        Me.Controls.Add(Me.dtp年月)
        Me.Text = "基礎体温表"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtp年月 As DateTimePicker

End Class
