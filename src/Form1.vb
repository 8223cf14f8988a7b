' Computes a person's age in whole years from a birth date and a reference date, each entered
' either as a Western year or as an era name plus era year. On load the form reads an era table
' from nenpyo.data into dbRecord and fills the reference-date fields with today's date. Each of
' the four calculate buttons reads its text boxes and rejects zero, out-of-range or reversed
' dates. It turns any era year into a Western year through Seireki, packs each date as a yyyymmdd
' integer and passes both to NenreiKeisan. Era lookups read the table that Form1_Load fills, so
' they depend on it having run first.
Option Explicit On

Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '任意の初期化を InitializeComponent() 呼び出しの後に追加します。

    End Sub

    '元号テーブルにアクセスする為の変数
    Structure db_Record
        ''' <summary>
        ''' Seireki returns dbSeireki for a row whose dbGengo equals the chosen era text and whose
        ''' dbNen equals the era year.
        ''' </summary>
        Public dbSeireki As Integer
        Public dbGengo As String
        Public dbNen As Integer
        Public dbGengo2 As String
    End Structure
    ''' <summary>
    ''' Slots run from 0 to 500, but loading starts at 1, so slot 0 keeps default values; Seireki
    ''' scans slots 1 to 500.
    ''' </summary>
    Dim dbRecord(500) As db_Record

    '元号テーブルの読み込み
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim j As Integer

        ' Input reads comma-separated fields in the order Western year, era, era year, second era
        ' text. j is incremented before each read, so the first row lands in slot 1.
        FileOpen(1, "nenpyo.data", OpenMode.Input)
        j = 0
        Do While Not EOF(1)
            j = j + 1
            Input(1, dbRecord(j).dbSeireki)
            Input(1, dbRecord(j).dbGengo)
            Input(1, dbRecord(j).dbNen)
            Input(1, dbRecord(j).dbGengo2)

        Loop
        FileClose(1)

        '現在の年月日を西暦で取得する
        Dim today_yy As Integer
        Dim today_mm As Integer
        Dim today_dd As Integer

        ' The same date goes into the Western reference boxes of two tabs and into the month and
        ' day boxes of the two era-based tabs.
        today_yy = Year(Today)
        today_mm = Month(Today)
        today_dd = Day(Today)

        wTodayYyTextBox.Text = CStr(today_yy)
        wTodayMmTextBox.Text = CStr(today_mm)
        wTodayDdTextBox.Text = CStr(today_dd)

        sTodayYyTextBox.Text = CStr(today_yy)
        sTodayMmTextBox.Text = CStr(today_mm)
        sTodayDdTextBox.Text = CStr(today_dd)

        wwtMmTextBox.Text = CStr(today_mm)
        wwtDdTextBox.Text = CStr(today_dd)

        swtMmTextBox.Text = CStr(today_mm)
        swtDdTextBox.Text = CStr(today_dd)

        '西暦を和暦に変換して表示する
        today_yy = today_yy - 1988
        ' The year was reduced by 1988 just above and the era set to 平成. For 平成, Seireki adds 1988
        ' back when no table row matches first, so 2024 shows as 36 and 36 converts back to 2024.
        wwtComboBox.Text = "平成"
        wwtYyTextBox.Text = CStr(today_yy)
        swtComboBox.Text = "平成"
        swtYyTextBox.Text = CStr(today_yy)

    End Sub

    '和暦西暦－(西暦へ)－和暦西暦の計算
    Private Sub wButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wButton.Click
        Dim iSeireki_Yy As Integer
        Dim gengo As String
        Dim iBirthday_Yy As Integer
        Dim iBirthday_Mm As Integer
        Dim iBirthday_Dd As Integer
        Dim iToday_Yy As Integer
        Dim iToday_Mm As Integer
        Dim iToday_Dd As Integer

        Dim sBirthday As Integer
        Dim sToday As Integer
        Dim ymdProduct As Double
        Dim iNenrei As Integer

        ' "元" in the year box means era year 1. Any other text goes through Val, which yields 0
        ' for blank or non-numeric text, and the product check below then rejects it.
        If wBirthdayYyTextBox.Text = "元" Then
            iBirthday_Yy = 1
        Else
            iBirthday_Yy = CInt(Val(wBirthdayYyTextBox.Text))
        End If
        iBirthday_Mm = CInt(Val(wBirthdayMmTextBox.Text))
        iBirthday_Dd = CInt(Val(wBirthdayDdTextBox.Text))
        '日付チェック
        iToday_Yy = CInt(Val(wTodayYyTextBox.Text))
        iToday_Mm = CInt(Val(wTodayMmTextBox.Text))
        iToday_Dd = CInt(Val(wTodayDdTextBox.Text))

        '空欄チェック
        ymdProduct = iBirthday_Yy * iBirthday_Mm * iBirthday_Dd
        ' The product is zero if any of year, month or day is zero, so one test catches every
        ' blank or unparsable field.
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        ymdProduct = iToday_Yy * iToday_Mm * iToday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iBirthday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iBirthday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iToday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iToday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        gengo = gengoComboBox.Text
        ' Seireki returns 0 when no row matches and the era is not 平成, and that 0 is the error
        ' signal tested next.
        iSeireki_Yy = Seireki(gengo, iBirthday_Yy)
        '入力された年に該当する元号が無ければエラーになってしまうので
        If iSeireki_Yy = 0 Then
            MsgBox("その元号では" & CStr(iBirthday_Yy) & "年はありません。")
            MsgBox(gengoComboBox.Text)
            Exit Sub
        End If

        '文字列(年月日)を数値化する
        sBirthday = iSeireki_Yy * 10000 + iBirthday_Mm * 100 + iBirthday_Dd
        ' With month at most 12 and day at most 31, month*100+day stays below 10000. Packed values
        ' therefore order like dates, e.g. 1990-08-15 becomes 19900815.
        sToday = iToday_Yy * 10000 + iToday_Mm * 100 + iToday_Dd
        '誕生日と現在の日付を比較してチェック
        If sBirthday > sToday Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        ' The previous check guarantees birthday ≤ today, so the age is never negative.
        iNenrei = NenreiKeisan(sBirthday, sToday)
        wNenreiTextBox.Text = CStr(iNenrei) & "歳"
    End Sub

    '和暦西暦－和暦西暦の計算(和暦→西暦)
    Function Seireki(ByVal gengo As String, ByVal warekiNen As Integer) As Integer
        '追加
        '見つかっているか見つかっていないかのチェック用に追加
        Dim ii As Integer
        ' found is set when any row carries the requested era, even if no row has the requested
        ' year. A match returns the first such row in table order.
        Dim found As Boolean
        found = False

        For ii = 1 To 500
            If dbRecord(ii).dbGengo = gengo Then
                '追加 
                found = True

                ' For era year 1, the Western year is taken from the row just before that era's
                ' year-2 row. Given rows (1989, X, 1) and (1990, X, 2), year 1 of X yields 1989
                ' from the earlier row.
                If warekiNen = 1 And dbRecord(ii).dbNen = 2 Then
                    Seireki = dbRecord(ii - 1).dbSeireki
                    Exit Function
                End If
                If dbRecord(ii).dbNen = warekiNen Then
                    Seireki = dbRecord(ii).dbSeireki
                    Exit Function
                End If
            End If
        Next

        '追加 
        '独自に平成獲得
        If gengo = "平成" Then
            ' Fallback for 平成 only: year 36 gives 2024 even if the table has no such row. Any
            ' other era without a match leaves the result at its default 0, whether found is True
            ' or False.
            Seireki = warekiNen + 1988
        ElseIf found = True Then
            Seireki = 0
        End If
    End Function

    '西暦西暦-(西暦から)-西暦西暦の計算
    Private Sub sButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sButton.Click
        Dim iBirthday_Yy As Integer
        Dim iBirthday_Mm As Integer
        Dim iBirthday_Dd As Integer
        Dim iToday_Yy As Integer
        Dim iToday_Mm As Integer
        Dim iToday_Dd As Integer

        Dim sBirthday As Integer
        Dim sToday As Integer
        Dim ymdProduct As Double

        Dim iNenrei As Integer

        ' Both dates are Western here, so the typed years are packed directly and no era lookup
        ' happens.
        iBirthday_Yy = CInt(Val(sBirthdayYyTextBox.Text))
        iBirthday_Mm = CInt(Val(sBirthdayMmTextBox.Text))
        iBirthday_Dd = CInt(Val(sBirthdayDdTextBox.Text))
        '日付チェック
        iToday_Yy = CInt(Val(sTodayYyTextBox.Text))
        iToday_Mm = CInt(Val(sTodayMmTextBox.Text))
        iToday_Dd = CInt(Val(sTodayDdTextBox.Text))

        '空欄チェック
        ymdProduct = iBirthday_Yy * iBirthday_Mm * iBirthday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        ymdProduct = iToday_Yy * iToday_Mm * iToday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iBirthday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iBirthday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iToday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iToday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        '文字列(年月日)を数値化する
        sBirthday = iBirthday_Yy * 10000 + iBirthday_Mm * 100 + iBirthday_Dd
        sToday = iToday_Yy * 10000 + iToday_Mm * 100 + iToday_Dd
        '誕生日と現在の日付を比較してチェック
        If sBirthday > sToday Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        iNenrei = NenreiKeisan(sBirthday, sToday)
        sNenreiTextBox.Text = CStr(iNenrei) & "歳"

    End Sub

    '西暦換算後の年齢計算
    Function NenreiKeisan(ByVal birthday As Integer, ByVal genzai As Integer) As Integer
        Dim iBirthday_Yy As Integer
        Dim iBirthday_MmDd As Integer
        Dim iToday_Yy As Integer
        Dim iToday_MmDd As Integer
        Dim iNenrei As Integer

        ' Integer division by 10000 splits the packed date into year and month-day. For birthday
        ' 19900815 and genzai 20240301, the year difference is 34. Then 815 > 301 means the
        ' birthday has not yet come this year, so the result is 33.
        iToday_Yy = Int(genzai / 10000)
        iToday_MmDd = genzai - iToday_Yy * 10000
        iBirthday_Yy = Int(birthday / 10000)
        iBirthday_MmDd = birthday - iBirthday_Yy * 10000
        iNenrei = iToday_Yy - iBirthday_Yy
        ' An equal month-day counts as a birthday already reached, so the age rises on the
        ' birthday itself.
        If iBirthday_MmDd > iToday_MmDd Then
            iNenrei = iNenrei - 1
        End If
        NenreiKeisan = iNenrei
    End Function

    '和暦和暦－(西暦から)－和暦和暦の計算
    Private Sub wwKeisanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wwKeisanButton.Click
        Dim iSeireki_Yy As Integer
        Dim gengo As String
        Dim iBirthday_Yy As Integer
        Dim iBirthday_Mm As Integer
        Dim iBirthday_Dd As Integer
        Dim iToday_Yy As Integer
        Dim iToday_Mm As Integer
        Dim iToday_Dd As Integer

        Dim sBirthday As Integer
        Dim sToday As Integer
        Dim ymdProduct As Double
        Dim iNenrei As Integer

        '生年月日
        If wwbYyTextBox.Text = "元" Then
            ' Both dates are era-based here. The birth date is validated and converted first, so
            ' an error in it is reported before the reference date is read.
            iBirthday_Yy = 1
        Else
            iBirthday_Yy = CInt(Val(wwbYyTextBox.Text))
        End If
        iBirthday_Mm = CInt(Val(wwbMmTextBox.Text))
        iBirthday_Dd = CInt(Val(wwbDdTextBox.Text))
        '空欄チェック
        ymdProduct = iBirthday_Yy * iBirthday_Mm * iBirthday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iBirthday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iBirthday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        gengo = wwbComboBox.Text
        ' The same Seireki call is made twice, once per date, each with its own combo box era; the
        ' two eras may differ.
        iSeireki_Yy = Seireki(gengo, iBirthday_Yy)
        '入力された年に該当する元号が無ければエラーになってしまうので
        If iSeireki_Yy = 0 Then
            MsgBox("その元号では" & CStr(iBirthday_Yy) & "年はありません。")
            Exit Sub
        End If
        '文字列(年月日)を数値化する
        sBirthday = iSeireki_Yy * 10000 + iBirthday_Mm * 100 + iBirthday_Dd

        '日付
        If wwtYyTextBox.Text = "元" Then
            iToday_Yy = 1
        Else
            iToday_Yy = CInt(Val(wwtYyTextBox.Text))
        End If
        iToday_Mm = CInt(Val(wwtMmTextBox.Text))
        iToday_Dd = CInt(Val(wwtDdTextBox.Text))

        '空欄チェック
        ymdProduct = iToday_Yy * iToday_Mm * iToday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iToday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iToday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        gengo = wwtComboBox.Text
        iSeireki_Yy = Seireki(gengo, iToday_Yy)
        '入力された年に該当する元号が無ければエラーになってしまうので
        If iSeireki_Yy = 0 Then
            MsgBox("その元号では" & CStr(iToday_Yy) & "年はありません。")
            Exit Sub
        End If
        '文字列(年月日)を数値化する
        sToday = iSeireki_Yy * 10000 + iToday_Mm * 100 + iToday_Dd
        '誕生日と現在の日付を比較してチェック
        If sBirthday > sToday Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        iNenrei = NenreiKeisan(sBirthday, sToday)
        wwNenreiTextBox.Text = CStr(iNenrei) & "歳"
    End Sub

    '西暦和暦－西暦和暦の計算
    Private Sub swKeisanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles swKeisanButton.Click
        Dim iSeireki_Yy As Integer
        Dim gengo As String
        Dim iBirthday_Yy As Integer
        Dim iBirthday_Mm As Integer
        Dim iBirthday_Dd As Integer
        Dim iToday_Yy As Integer
        Dim iToday_Mm As Integer
        Dim iToday_Dd As Integer

        Dim sBirthday As Integer
        Dim sToday As Integer
        Dim ymdProduct As Double
        Dim iNenrei As Integer

        '生年月日
        iBirthday_Yy = CInt(Val(swbYyTextBox.Text))
        iBirthday_Mm = CInt(Val(swbMmTextBox.Text))
        iBirthday_Dd = CInt(Val(swbDdTextBox.Text))
        '空欄チェック
        ymdProduct = iBirthday_Yy * iBirthday_Mm * iBirthday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iBirthday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iBirthday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        '文字列(年月日)を数値化する
        sBirthday = iBirthday_Yy * 10000 + iBirthday_Mm * 100 + iBirthday_Dd

        '現在
        If swtYyTextBox.Text = "元" Then
            ' "元" as the reference year means era year 1 of the era chosen in swtComboBox.
            iToday_Yy = 1
        Else
            iToday_Yy = CInt(Val(swtYyTextBox.Text))
        End If
        iToday_Mm = CInt(Val(swtMmTextBox.Text))
        iToday_Dd = CInt(Val(swtDdTextBox.Text))

        '空欄チェック
        ymdProduct = iToday_Yy * iToday_Mm * iToday_Dd
        If ymdProduct = 0 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '月チェック
        If iToday_Mm > 12 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If
        '日付チェック
        If iToday_Dd > 31 Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        gengo = swtComboBox.Text
        iSeireki_Yy = Seireki(gengo, iToday_Yy)
        '入力された年に該当する元号が無ければエラーになってしまうので
        If iSeireki_Yy = 0 Then
            MsgBox("その元号では" & CStr(iToday_Yy) & "年はありません。")
            Exit Sub
        End If
        '文字列(年月日)を数値化する
        sToday = iSeireki_Yy * 10000 + iToday_Mm * 100 + iToday_Dd
        '誕生日と現在の日付を比較してチェック
        If sBirthday > sToday Then
            MsgBox("入力エラーです。")
            Exit Sub
        End If

        iNenrei = NenreiKeisan(sBirthday, sToday)
        swNenreiTextBox.Text = CStr(iNenrei) & "歳"
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shell starts Notepad without waiting for it to close. Readme.txt is a relative path,
        ' resolved against the process's current directory, and all four help buttons open the
        ' same file.
        Shell("notepad.exe Readme.txt", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Shell("notepad.exe Readme.txt", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Shell("notepad.exe Readme.txt", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Shell("notepad.exe Readme.txt", AppWinStyle.NormalFocus)
    End Sub
End Class
