<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 妊娠カレンダー
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl次回月経予定日 = New Label
        Me.lbl排卵予定日 = New Label
        Me.MonthCalendar1 = New MonthCalendar
        Me.SuspendLayout()
        '
        'lbl次回月経予定日
        '
        Me.lbl次回月経予定日.AutoSize = True
        Me.lbl次回月経予定日.Location = New Point(20, 20)
        '
        'lbl排卵予定日
        '
        Me.lbl排卵予定日.AutoSize = True
        Me.lbl排卵予定日.Location = New Point(20, 45)
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New Point(20, 75)
        Me.MonthCalendar1.TabIndex = 0
        '
        '妊娠カレンダー
        '
        Me.BackColor = Color.LavenderBlush
        Me.ClientSize = New Size(300, 260)
        Me.Controls.Add(Me.lbl次回月経予定日)
        Me.Controls.Add(Me.lbl排卵予定日)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Text = "妊娠カレンダー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl次回月経予定日 As Label
    Friend WithEvents lbl排卵予定日 As Label
    Friend WithEvents MonthCalendar1 As MonthCalendar

End Class
