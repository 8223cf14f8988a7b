Option Explicit On

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' 画面を動かして年齢計算の各ジョブを確かめる
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets a freshly
    ''' constructed and shown form, which Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly form As Form1

    ''' <summary>
    ''' The working folder is set before New Form1, and the help-button test compares the recorded
    ''' path with one built from this same output folder.
    ''' </summary>
    Public Sub New()
        ' 本番と同じく、出力フォルダを作業フォルダにして起動する
        IO.Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        form = New Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches nested containers too and takes the first match, so a name that matches no control
    ''' throws an index error instead of returning Nothing.
    ''' </summary>
    Private Function Box(ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ' タブを選び、欄を埋め、計算ボタンを押して結果欄を返す
    Private Function Keisan(ByVal tabName As String, ByVal buttonName As String, ByVal resultName As String, ByVal ParamArray fields() As String) As String
        Dim i As Integer
        CType(Box("TabControl1"), TabControl).SelectedTab = CType(Box(tabName), TabPage)
        ' fields holds name/value pairs, so ("a", "1", "b", "2") sets a to 1 and b to 2; an odd
        ' count makes fields(i + 1) go out of range.
        For i = 0 To fields.Length - 1 Step 2
            Box(fields(i)).Text = fields(i + 1)
        Next
        ' The result box is read only after the click handler has run.
        CType(Box(buttonName), Button).PerformClick()
        Return Box(resultName).Text
    End Function

    <Fact>
    Public Sub StartFillsTodayInEveryReferenceDate()
        ' The Heisei year is the year minus 1988, so 2024 gives 36.
        Dim heisei As String = CStr(Today.Year - 1988)
        Assert.Equal("年齢計算", form.Text)
        Assert.Equal(CStr(Today.Year), Box("wTodayYyTextBox").Text)
        Assert.Equal(CStr(Today.Month), Box("sTodayMmTextBox").Text)
        Assert.Equal(CStr(Today.Day), Box("sTodayDdTextBox").Text)
        Assert.Equal("平成", Box("wwtComboBox").Text)
        Assert.Equal(heisei, Box("wwtYyTextBox").Text)
        Assert.Equal("平成", Box("swtComboBox").Text)
        Assert.Equal(heisei, Box("swtYyTextBox").Text)
        Assert.Equal(CStr(Today.Day), Box("swtDdTextBox").Text)
    End Sub

    <Fact>
    Public Sub WarekiSeirekiTab()
        ' Showa 元 is 1926, and 2026 − 1926 = 100, but 12/15 falls before the 12/25 birthday, so
        ' one year comes off and the result is 99.
        Assert.Equal("99歳", Keisan("warekiSeirekiTabPage", "wButton", "wNenreiTextBox",
            "gengoComboBox", "昭和", "wBirthdayYyTextBox", "元", "wBirthdayMmTextBox", "12", "wBirthdayDdTextBox", "25",
            "wTodayYyTextBox", "2026", "wTodayMmTextBox", "12", "wTodayDdTextBox", "15"))
    End Sub

    <Fact>
    Public Sub SeirekiSeirekiTab()
        ' 2024 − 1990 = 34, and 7/1 is past the 6/15 birthday, so no year comes off.
        Assert.Equal("34歳", Keisan("seirekiSeirekiTabPage", "sButton", "sNenreiTextBox",
            "sBirthdayYyTextBox", "1990", "sBirthdayMmTextBox", "6", "sBirthdayDdTextBox", "15",
            "sTodayYyTextBox", "2024", "sTodayMmTextBox", "7", "sTodayDdTextBox", "1"))
    End Sub

    <Fact>
    Public Sub WarekiWarekiTab()
        ' Meiji 45 is 1912 and Showa 31 is 1956. The reference date is the birthday itself, so the
        ' full 44 years count.
        Assert.Equal("44歳", Keisan("warekiWarekiTabPage", "wwKeisanButton", "wwNenreiTextBox",
            "wwbComboBox", "明治", "wwbYyTextBox", "45", "wwbMmTextBox", "7", "wwbDdTextBox", "1",
            "wwtComboBox", "昭和", "wwtYyTextBox", "31", "wwtMmTextBox", "7", "wwtDdTextBox", "1"))
    End Sub

    <Fact>
    Public Sub SeirekiWarekiTab()
        ' Heisei 元 is 1989, and 1989 − 1950 = 39. 2/28 falls before 3/1, so the result is 38.
        Assert.Equal("38歳", Keisan("seirekiWarekiTabPage", "swKeisanButton", "swNenreiTextBox",
            "swbYyTextBox", "1950", "swbMmTextBox", "3", "swbDdTextBox", "1",
            "swtComboBox", "平成", "swtYyTextBox", "元", "swtMmTextBox", "2", "swtDdTextBox", "28"))
    End Sub

    <Fact>
    Public Sub SeirekiReadsTheEraTable()
        ' 元年は二年の行の一つ前の行から、平成は年 + 1988、その元号に無い年は 0
        Assert.Equal(1573, form.Seireki("天正", 1))
        Assert.Equal(1989, form.Seireki("昭和", 64))
        Assert.Equal(1993, form.Seireki("平成", 5))
        Assert.Equal(0, form.Seireki("明治", 50))
    End Sub

    <Fact>
    Public Sub NenreiKeisanCountsFullYears()
        ' Dates are yyyymmdd integers. The day before the birthday gives 33, and the birthday
        ' itself gives 34.
        Assert.Equal(33, form.NenreiKeisan(19900615, 20240614))
        Assert.Equal(34, form.NenreiKeisan(19900615, 20240615))
    End Sub

    <Fact>
    Public Sub BirthAfterReferenceShowsAMessageAndNoAge()
        Dim shown As Boolean = False
        ' A Windows Forms timer ticks on the UI thread, and the modal MsgBox loop keeps pumping
        ' messages, so the tick still runs while the dialog is open. Any open form other than the
        ' test form counts as the dialog.
        Dim closer As New Timer With {.Interval = 200}
        ' MsgBox はモーダルなので、開いたダイアログをタイマーで閉じる
        AddHandler closer.Tick,
            Sub()
                Dim f As Form
                For Each f In Application.OpenForms
                    If f IsNot form Then
                        shown = True
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Assert.Equal("", Keisan("seirekiSeirekiTabPage", "sButton", "sNenreiTextBox",
            "sBirthdayYyTextBox", "2025", "sBirthdayMmTextBox", "1", "sBirthdayDdTextBox", "1",
            "sTodayYyTextBox", "2024", "sTodayMmTextBox", "1", "sTodayDdTextBox", "1"))
        ' The timer is disposed before the assertion so it cannot close any later window.
        closer.Dispose()
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub HelpButtonOpensReadmeInNotepad()
        Dim bin As String = IO.Path.Combine(IO.Path.GetTempPath(), "notepad-test")
        Dim record As String = IO.Path.Combine(bin, "opened")
        Dim i As Integer
        ' 引数と作業フォルダを書き残すだけの notepad.exe を PATH の先頭に置く
        IO.Directory.CreateDirectory(bin)
        ' A record left over from an earlier run would end the polling loop at once.
        IO.File.Delete(record)
        ' The shell script writes its working folder joined to its first argument, so the test
        ' checks both values in one line.
        IO.File.WriteAllText(IO.Path.Combine(bin, "notepad.exe"), "#!/bin/sh" & vbLf & "echo ""$PWD/$1"" > " & record & vbLf)
        Shell("chmod +x " & IO.Path.Combine(bin, "notepad.exe"), AppWinStyle.Hide, True)
        ' Putting the folder first in PATH means this script is found before any real notepad.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        CType(Box("Button1"), Button).PerformClick()
        ' The launched process runs on its own, so the test waits up to 50 × 100 ms, or five
        ' seconds, for the record.
        For i = 1 To 50
            If IO.File.Exists(record) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Readme.txt"), IO.File.ReadAllText(record).Trim())
    End Sub
End Class
