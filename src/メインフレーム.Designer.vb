<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メインフレーム
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtp日付 = New DateTimePicker
        Me.txt体温 = New TextBox
        Me.Label1 = New Label
        Me.btn登録 = New Button
        Me.SuspendLayout()
        '
        'dtp日付
        '
        Me.dtp日付.Format = DateTimePickerFormat.Short
        Me.dtp日付.Location = New Point(20, 20)
        Me.dtp日付.Size = New Size(120, 19)
        Me.dtp日付.TabIndex = 0
        '
        'txt体温
        '
        Me.txt体温.Location = New Point(160, 20)
        Me.txt体温.Size = New Size(60, 19)
        Me.txt体温.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(225, 23)
        Me.Label1.Text = "℃"
        '
        'btn登録
        '
        Me.btn登録.Location = New Point(260, 15)
        Me.btn登録.Size = New Size(80, 30)
        Me.btn登録.TabIndex = 2
        Me.btn登録.Text = "登録"
        Me.btn登録.UseVisualStyleBackColor = True
        '
        'メインフレーム
        '
        Me.BackColor = Color.LavenderBlush
        Me.ClientSize = New Size(360, 65)
        Me.Controls.Add(Me.dtp日付)
        Me.Controls.Add(Me.txt体温)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn登録)
        Me.Text = "基礎体温入力"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtp日付 As DateTimePicker
    Friend WithEvents txt体温 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btn登録 As Button

End Class
