''' <summary>
''' Main menu form that opens the app's other forms, checks on display that the basic-information
''' file is complete, and opens help pages in the browser. When the form is shown, CheckKihon reads
''' the first line of Kihon.csv; if that line lacks eight non-empty comma-separated fields, the user
''' is told to register the information and 基本情報 is opened. Most buttons show another form and leave
''' this one visible. The temperature-input button hides this form instead. Closing through the
''' button or the menu ends in FormClosed, which disposes the tray icon.
''' </summary>
Public Class メインメニュー
    '「終了」ボタン
    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Close()
    End Sub

    '「基礎体温入力」ボタン
    Private Sub btn基礎体温入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn基礎体温入力.Click
        メインフレーム.Show()
        ' Hidden rather than closed, so FormClosed does not run here and the tray icon stays alive
        ' while メインフレーム is in use.
        Me.Hide()
    End Sub

    '「基本情報変更」ボタン
    Private Sub btn基本情報変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn基本情報変更.Click
        基本情報.Show()
    End Sub

    '「基礎体温月間」ボタン
    Private Sub btn基礎体温月間_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn基礎体温月間.Click
        月間グラフ.Show()
    End Sub

    '「妊娠カレンダー」ボタン
    Private Sub btn妊娠カレンダー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn妊娠カレンダー.Click
        妊娠カレンダー.Show()
    End Sub

    '----------------------------------------------------------------------
    'Formロード
    '----------------------------------------------------------------------
    Private Sub メインメニュー_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ResumeLayout(False) lifts the suspension without forcing a layout pass, so this pair
        ' leaves the form's layout as the designer set it.
        Me.SuspendLayout()
        Me.ResumeLayout(False)
    End Sub

    '----------------------------------------------------------------------
    '基本情報入力の入力チェック
    '----------------------------------------------------------------------
    Function CheckKihon() As Boolean
        Dim strKihon As String          'Kihon.csvを入れる変数

        Dim checkFlg As Boolean = True

        'Kihon.csvのチェック
        If My.Computer.FileSystem.FileExists("Kihon.csv") Then
            ' The relative name resolves against the current working directory, not necessarily
            ' the executable's folder.
            Using sr1 As New System.IO.StreamReader("Kihon.csv", System.Text.Encoding.Default)
                'ファイルの先頭行を読み込んで処理
                If sr1.Peek() >= 0 Then
                    strKihon = sr1.ReadLine()
                    'Kihon.csvの区切り文字：コンマ
                    ' The split is on a plain comma with no quote handling, so a value that itself contains a
                    ' comma shifts every later field.
                    Dim line As String() = strKihon.Split(","c)
                    ' OrElse checks the length first, so a short line never reaches an
                    ' out-of-range index. For example, "a,b,,d,e,f,g,h" fails on field 2, a
                    ' seven-field line fails on length, and fields after the eighth are ignored. A
                    ' field holding only spaces counts as filled.
                    If line.Length < 8 OrElse (line(0) = "" Or line(1) = "" Or line(2) = "" Or line(3) = "" Or _
                        line(4) = "" Or line(5) = "" Or line(6) = "" Or line(7) = "") Then
                        checkFlg = False
                    Else
                        checkFlg = True
                    End If
                Else
                    checkFlg = False
                End If
                '読み込み終了後、閉じる
            End Using
        Else
            checkFlg = False
        End If
        Return checkFlg
    End Function

    '----------------------------------------------------------------------
    'Formが表示された後に発生するイベント
    '----------------------------------------------------------------------
    Private Sub メインメニュー_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after the menu is first displayed, so the message appears over it. 基本情報
        ' opens non-modally, leaving the menu usable.
        If CheckKihon() = False Then
            MsgBox("基本情報をすべて登録してください", MsgBoxStyle.Information)
            基本情報.Show()
        End If
    End Sub

    '-------------------------------------------------
    'サイトへのリンク
    '-------------------------------------------------
    Private Sub LLcopy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLcopy.LinkClicked
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://basal-info.example/")
    End Sub

    ''' <summary>
    ''' The handlers below work the same way, each opening a different page of the same site.
    ''' </summary>
    Private Sub LLogino_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLogino.LinkClicked
        System.Diagnostics.Process.Start("http://basal-info.example/hairan_03.html")
    End Sub

    Private Sub LLkisotaion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLkisotaion.LinkClicked
        System.Diagnostics.Process.Start("http://basal-info.example/hairan_04.html")
    End Sub

    Private Sub LLkeikan_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLkeikan.LinkClicked
        System.Diagnostics.Process.Start("http://basal-info.example/hairan_05.html")
    End Sub

    Private Sub LLchukan_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLchukan.LinkClicked
        System.Diagnostics.Process.Start("http://basal-info.example/hairan_06.html")
    End Sub

    Private Sub LLkensa_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLkensa.LinkClicked
        System.Diagnostics.Process.Start("http://basal-info.example/kensayaku_01.html")
    End Sub

    '------------------------------------------------
    'バージョン情報
    '-----------------------------------------------
    Private Sub TSMバージョン情報_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMバージョン情報.Click
        ' Show opens the box non-modally, so the menu stays usable while it is open.
        AboutBox1.Show()
    End Sub

    'メニュー終了
    Private Sub TSM閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM閉じる.Click
        ' Takes the same path as the 終了 button, so FormClosed runs here too.
        Me.Close()
    End Sub

    'Monoではcomponentsがトレイアイコンを破棄せず、終了時にその後始末で止まるので、閉じるときに破棄する
    Private Sub メインメニュー_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NotifyIcon1.Dispose()
    End Sub

End Class
