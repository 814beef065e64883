<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メインメニュー
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(メインメニュー))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.btn基礎体温入力 = New System.Windows.Forms.Button
        Me.btn基礎体温月間 = New System.Windows.Forms.Button
        Me.btn妊娠カレンダー = New System.Windows.Forms.Button
        Me.btn基本情報変更 = New System.Windows.Forms.Button
        Me.btn終了 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LLcopy = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LLogino = New System.Windows.Forms.LinkLabel
        Me.LLkisotaion = New System.Windows.Forms.LinkLabel
        Me.LLkeikan = New System.Windows.Forms.LinkLabel
        Me.LLchukan = New System.Windows.Forms.LinkLabel
        Me.LLkensa = New System.Windows.Forms.LinkLabel
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMバージョン情報 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM閉じる = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(74, 116)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(284, 334)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri("http://basal-info.example/graph_top.html", System.UriKind.Absolute)
        '
        'btn基礎体温入力
        '
        Me.btn基礎体温入力.Location = New System.Drawing.Point(428, 116)
        Me.btn基礎体温入力.Name = "btn基礎体温入力"
        Me.btn基礎体温入力.Size = New System.Drawing.Size(201, 30)
        Me.btn基礎体温入力.TabIndex = 2
        Me.btn基礎体温入力.Text = "基礎体温入力"
        Me.btn基礎体温入力.UseVisualStyleBackColor = True
        '
        'btn基礎体温月間
        '
        Me.btn基礎体温月間.Location = New System.Drawing.Point(428, 152)
        Me.btn基礎体温月間.Name = "btn基礎体温月間"
        Me.btn基礎体温月間.Size = New System.Drawing.Size(200, 30)
        Me.btn基礎体温月間.TabIndex = 4
        Me.btn基礎体温月間.Text = "基礎体温表"
        Me.btn基礎体温月間.UseVisualStyleBackColor = True
        '
        'btn妊娠カレンダー
        '
        Me.btn妊娠カレンダー.Location = New System.Drawing.Point(428, 188)
        Me.btn妊娠カレンダー.Name = "btn妊娠カレンダー"
        Me.btn妊娠カレンダー.Size = New System.Drawing.Size(201, 30)
        Me.btn妊娠カレンダー.TabIndex = 5
        Me.btn妊娠カレンダー.Text = "妊娠カレンダー"
        Me.btn妊娠カレンダー.UseVisualStyleBackColor = True
        '
        'btn基本情報変更
        '
        Me.btn基本情報変更.Location = New System.Drawing.Point(428, 224)
        Me.btn基本情報変更.Name = "btn基本情報変更"
        Me.btn基本情報変更.Size = New System.Drawing.Size(200, 30)
        Me.btn基本情報変更.TabIndex = 6
        Me.btn基本情報変更.Text = "基本情報変更"
        Me.btn基本情報変更.UseVisualStyleBackColor = True
        '
        'btn終了
        '
        Me.btn終了.Location = New System.Drawing.Point(527, 479)
        Me.btn終了.Name = "btn終了"
        Me.btn終了.Size = New System.Drawing.Size(102, 32)
        Me.btn終了.TabIndex = 7
        Me.btn終了.Text = "終了"
        Me.btn終了.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(52, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(297, 55)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'LLcopy
        '
        Me.LLcopy.AutoSize = True
        Me.LLcopy.Location = New System.Drawing.Point(12, 499)
        Me.LLcopy.Name = "LLcopy"
        Me.LLcopy.Size = New System.Drawing.Size(241, 12)
        Me.LLcopy.TabIndex = 49
        Me.LLcopy.TabStop = True
        Me.LLcopy.Text = "Copyright-© @サンプル 2008 All Rights Reserved."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(426, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 12)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "このシステムで推奨する排卵日算出方法"
        '
        'LLogino
        '
        Me.LLogino.AutoSize = True
        Me.LLogino.Location = New System.Drawing.Point(438, 324)
        Me.LLogino.Name = "LLogino"
        Me.LLogino.Size = New System.Drawing.Size(44, 12)
        Me.LLogino.TabIndex = 51
        Me.LLogino.TabStop = True
        Me.LLogino.Text = "オギノ式"
        '
        'LLkisotaion
        '
        Me.LLkisotaion.AutoSize = True
        Me.LLkisotaion.Location = New System.Drawing.Point(438, 348)
        Me.LLkisotaion.Name = "LLkisotaion"
        Me.LLkisotaion.Size = New System.Drawing.Size(65, 12)
        Me.LLkisotaion.TabIndex = 52
        Me.LLkisotaion.TabStop = True
        Me.LLkisotaion.Text = "基礎体温法"
        '
        'LLkeikan
        '
        Me.LLkeikan.AutoSize = True
        Me.LLkeikan.Location = New System.Drawing.Point(438, 370)
        Me.LLkeikan.Name = "LLkeikan"
        Me.LLkeikan.Size = New System.Drawing.Size(65, 12)
        Me.LLkeikan.TabIndex = 53
        Me.LLkeikan.TabStop = True
        Me.LLkeikan.Text = "頚管粘液法"
        '
        'LLchukan
        '
        Me.LLchukan.AutoSize = True
        Me.LLchukan.Location = New System.Drawing.Point(438, 394)
        Me.LLchukan.Name = "LLchukan"
        Me.LLchukan.Size = New System.Drawing.Size(89, 12)
        Me.LLchukan.TabIndex = 54
        Me.LLchukan.TabStop = True
        Me.LLchukan.Text = "中間痛（排卵痛）"
        '
        'LLkensa
        '
        Me.LLkensa.AutoSize = True
        Me.LLkensa.Location = New System.Drawing.Point(438, 417)
        Me.LLkensa.Name = "LLkensa"
        Me.LLkensa.Size = New System.Drawing.Size(41, 12)
        Me.LLkensa.TabIndex = 55
        Me.LLkensa.TabStop = True
        Me.LLkensa.Text = "検査薬"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "@基礎体温表"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMバージョン情報, Me.TSM閉じる})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 48)
        '
        'TSMバージョン情報
        '
        Me.TSMバージョン情報.Name = "TSMバージョン情報"
        Me.TSMバージョン情報.Size = New System.Drawing.Size(160, 22)
        Me.TSMバージョン情報.Text = "バージョン情報"
        '
        'TSM閉じる
        '
        Me.TSM閉じる.Name = "TSM閉じる"
        Me.TSM閉じる.Size = New System.Drawing.Size(160, 22)
        Me.TSM閉じる.Text = "閉じる"
        '
        'メインメニュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(707, 531)
        Me.Controls.Add(Me.LLkensa)
        Me.Controls.Add(Me.LLchukan)
        Me.Controls.Add(Me.LLcopy)
        Me.Controls.Add(Me.LLkeikan)
        Me.Controls.Add(Me.LLkisotaion)
        Me.Controls.Add(Me.LLogino)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn基本情報変更)
        Me.Controls.Add(Me.btn妊娠カレンダー)
        Me.Controls.Add(Me.btn終了)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.btn基礎体温月間)
        Me.Controls.Add(Me.btn基礎体温入力)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "メインメニュー"
        Me.Text = "メインメニュー"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btn基礎体温入力 As System.Windows.Forms.Button
    Friend WithEvents btn基礎体温月間 As System.Windows.Forms.Button
    Friend WithEvents btn妊娠カレンダー As System.Windows.Forms.Button
    Friend WithEvents btn基本情報変更 As System.Windows.Forms.Button
    Friend WithEvents btn終了 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LLcopy As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LLogino As System.Windows.Forms.LinkLabel
    Friend WithEvents LLkisotaion As System.Windows.Forms.LinkLabel
    Friend WithEvents LLkeikan As System.Windows.Forms.LinkLabel
    Friend WithEvents LLchukan As System.Windows.Forms.LinkLabel
    Friend WithEvents LLkensa As System.Windows.Forms.LinkLabel
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSM閉じる As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMバージョン情報 As System.Windows.Forms.ToolStripMenuItem

End Class
