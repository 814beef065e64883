<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 基本情報
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt名前 = New TextBox
        Me.txt生年月日 = New TextBox
        Me.txt身長 = New TextBox
        Me.txt体重 = New TextBox
        Me.txt最終月経開始日 = New TextBox
        Me.txt月経周期 = New TextBox
        Me.txt月経期間 = New TextBox
        Me.txt基準体温 = New TextBox
        Me.btn登録 = New Button
        Me.SuspendLayout()
        '
        'ラベルとテキストボックス（Kihon.csvの項目順）
        '
        Dim names As String() = {"名前", "生年月日 (yyyy/MM/dd)", "身長 (cm)", "体重 (kg)", "最終月経開始日 (yyyy/MM/dd)", "月経周期 (日)", "月経期間 (日)", "基準体温 (℃)"}
        Dim boxes As TextBox() = {Me.txt名前, Me.txt生年月日, Me.txt身長, Me.txt体重, Me.txt最終月経開始日, Me.txt月経周期, Me.txt月経期間, Me.txt基準体温}
        For i As Integer = 0 To 7
            Dim lbl As New Label
            lbl.AutoSize = True
            lbl.Location = New Point(20, 23 + i * 30)
            lbl.Text = names(i)
            Me.Controls.Add(lbl)
            boxes(i).Location = New Point(200, 20 + i * 30)
            boxes(i).Size = New Size(150, 19)
            boxes(i).TabIndex = i
            Me.Controls.Add(boxes(i))
        Next
        '
        'btn登録
        '
        Me.btn登録.Location = New Point(250, 270)
        Me.btn登録.Size = New Size(100, 30)
        Me.btn登録.TabIndex = 8
        Me.btn登録.Text = "登録"
        Me.btn登録.UseVisualStyleBackColor = True
        Me.Controls.Add(Me.btn登録)
        '
        '基本情報
        '
        Me.BackColor = Color.LavenderBlush
        Me.ClientSize = New Size(380, 320)
        Me.Text = "基本情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt名前 As TextBox
    Friend WithEvents txt生年月日 As TextBox
    Friend WithEvents txt身長 As TextBox
    Friend WithEvents txt体重 As TextBox
    Friend WithEvents txt最終月経開始日 As TextBox
    Friend WithEvents txt月経周期 As TextBox
    Friend WithEvents txt月経期間 As TextBox
    Friend WithEvents txt基準体温 As TextBox
    Friend WithEvents btn登録 As Button

End Class
