'データファイルはカレントフォルダに置かれるので、テストごとに一時フォルダに移り、並列には走らせない
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test creates forms directly, drives them by setting control values and calling
''' PerformClick, then checks the CSV files written to the current folder.
''' </summary>
Public Class FormTests
    ''' <summary>
    ''' Sample line in Boxes order; item 4 (2026/11/20) and item 5 (a 28-day cycle) are the values
    ''' the calendar test derives its dates from.
    ''' </summary>
    Const Kihon As String = "花子,1990/04/01,158,50,2026/11/20,28,5,36.7"

    Public Sub New()
        ' Moves to a new empty temporary folder per test instance, so the relative names Kihon.csv
        ' and Taion.csv never see files left by another test.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Sub

    Private Sub Write(ByVal name As String, ByVal text As String)
        File.WriteAllText(name, text, System.Text.Encoding.Default)
    End Sub

    <Fact>
    Public Sub メインメニュー_CheckKihon_は8項目すべてある先頭行だけを認める()
        ' Rejects no file, an empty file, a blank item and a three-item line, and accepts only the
        ' full eight-item line.
        Dim menu As New メインメニュー
        Assert.False(menu.CheckKihon())
        Write("Kihon.csv", "")
        Assert.False(menu.CheckKihon())
        Write("Kihon.csv", "花子,1990/04/01,158,50,,28,5,36.7" & vbCrLf)
        Assert.False(menu.CheckKihon())
        Write("Kihon.csv", "花子,1990/04/01,158" & vbCrLf)
        Assert.False(menu.CheckKihon())
        Write("Kihon.csv", Kihon & vbCrLf)
        Assert.True(menu.CheckKihon())
    End Sub

    <Fact>
    Public Sub 基本情報_登録した行をメニューが認めLoadが読み戻す()
        Dim form As New 基本情報
        form.Show()
        Dim values As String() = Kihon.Split(","c)
        Dim boxes As TextBox() = {form.txt名前, form.txt生年月日, form.txt身長, form.txt体重, form.txt最終月経開始日, form.txt月経周期, form.txt月経期間, form.txt基準体温}
        For i As Integer = 0 To 7
            boxes(i).Text = values(i)
        Next
        ' Runs the same validation and overwrite as a user click; on success the form closes
        ' itself.
        form.btn登録.PerformClick()
        Assert.Equal(Kihon, File.ReadAllLines("Kihon.csv", System.Text.Encoding.Default)(0))
        Assert.True(New メインメニュー().CheckKihon())
        ' A fresh instance's Load must read the saved first line back into the boxes by position.
        Dim again As New 基本情報
        again.Show()
        Assert.Equal("2026/11/20", again.txt最終月経開始日.Text)
        Assert.Equal("36.7", again.txt基準体温.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub 基本情報_CheckInput_は空欄と数値でない項目と日付でない項目を拒む()
        Dim form As New 基本情報
        Assert.True(form.CheckInput(Kihon.Split(","c)))
        Assert.False(form.CheckInput("花子,1990/04/01,158,,2026/11/20,28,5,36.7".Split(","c)))
        Assert.False(form.CheckInput("花子,1990/04/01,158,50,2026/11/20,二十八,5,36.7".Split(","c)))
        Assert.False(form.CheckInput("花子,1990/04/01,158,50,昨日,28,5,36.7".Split(","c)))
    End Sub

    <Fact>
    Public Sub メインフレーム_登録した体温がTaion_csvに追加され閉じるとメニューに戻る()
        Write("Kihon.csv", Kihon & vbCrLf)
        Dim form As New メインフレーム
        form.Show()
        form.dtp日付.Value = New Date(2026, 12, 1)
        form.txt体温.Text = "36.45"
        ' The first click creates Taion.csv and the second appends to it; the text is written as
        ' typed, so 36.45 keeps both decimals.
        form.btn登録.PerformClick()
        form.dtp日付.Value = New Date(2026, 12, 2)
        form.txt体温.Text = "36.8"
        form.btn登録.PerformClick()
        Assert.Equal({"2026/12/01,36.45", "2026/12/02,36.8"}, File.ReadAllLines("Taion.csv", System.Text.Encoding.Default))
        Assert.Equal("", form.txt体温.Text)
        form.Close()
        ' Closing メインフレーム makes its FormClosed handler show メインメニュー, and exactly one open form of
        ' that type must then be visible.
        Dim menu As メインメニュー = Application.OpenForms.OfType(Of メインメニュー)().Single()
        Assert.True(menu.Visible)
        menu.Close()
    End Sub

    <Fact>
    Public Sub メインフレーム_CheckTaion_は空欄と数値でない体温を拒む()
        Dim form As New メインフレーム
        Assert.True(form.CheckTaion("36.45"))
        Assert.False(form.CheckTaion(""))
        Assert.False(form.CheckTaion("高い"))
    End Sub

    <Fact>
    Public Sub 月間グラフ_ReadMonth_はその月の日だけを後の値で返す()
        ' The November and January lines fall outside the month, and day 1 appears twice, so the
        ' later 36.5 must replace 36.4.
        Write("Taion.csv", "2026/11/30,36.2" & vbCrLf & "2026/12/01,36.4" & vbCrLf & "2026/12/03,36.9" & vbCrLf & "2026/12/01,36.5" & vbCrLf & "2027/01/01,36.6" & vbCrLf)
        Dim month As Dictionary(Of Integer, Double) = New 月間グラフ().ReadMonth(New Date(2026, 12, 15))
        Assert.Equal({1, 3}, month.Keys.OrderBy(Function(day) day).ToArray())
        Assert.Equal(36.5, month(1))
        Assert.Equal(36.9, month(3))
    End Sub

    <Fact>
    Public Sub 妊娠カレンダー_次回月経予定日と排卵予定日を表示し12周期分を太字にする()
        Write("Kihon.csv", Kihon & vbCrLf)
        Dim form As New 妊娠カレンダー
        form.Show()
        ' 2026/11/20 plus 28 days is 2026/12/18, and 16 to 12 days before that gives 12/02 through
        ' 12/06.
        Assert.Contains("2026/12/18", form.lbl次回月経予定日.Text)
        Assert.Contains("2026/12/02～2026/12/06", form.lbl排卵予定日.Text)
        '12周期目：次回月経予定日 2027/10/22 の16～12日前
        Dim bolded As Date() = form.MonthCalendar1.BoldedDates
        ' 12 cycles of five days give 60 dates, and the twelfth window starts at index 11 × 5 = 55
        ' and ends at 59.
        Assert.Equal(60, bolded.Length)
        Assert.Equal(New Date(2027, 10, 6), bolded(55))
        Assert.Equal(New Date(2027, 10, 10), bolded(59))
        form.Close()
    End Sub

    <Fact>
    Public Sub AboutBox1_はアセンブリのバージョンを表示する()
        Dim box As New AboutBox1
        box.Show()
        ' Passes only when the assembly info read in Load carries this version and this product
        ' name.
        Assert.Contains("1.0.0.0", box.Label1.Text)
        Assert.Contains("@基礎体温表", box.Label1.Text)
        box.Close()
    End Sub
End Class
