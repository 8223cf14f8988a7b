Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップしている、dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents wBirthdayYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wBirthdayMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wBirthdayDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents wNenreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents wTodayDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wTodayMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wTodayYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents wButton As System.Windows.Forms.Button
    Friend WithEvents sButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sTodayDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sTodayMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sTodayYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sNenreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sBirthdayDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sBirthdayMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sBirthdayYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gengoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents warekiSeirekiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents seirekiSeirekiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents warekiWarekiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents seirekiWarekiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents wwKeisanButton As System.Windows.Forms.Button
    Friend WithEvents wwNenreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwtMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwtYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwbYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwbComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents swbYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swKeisanButton As System.Windows.Forms.Button
    Friend WithEvents swNenreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swtDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swtMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swtYyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swtComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents wwtDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwbDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwbMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swbDdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swbMmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents wwtComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.warekiWarekiTabPage = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.wwKeisanButton = New System.Windows.Forms.Button
        Me.wwNenreiTextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.wwtDdTextBox = New System.Windows.Forms.TextBox
        Me.wwtMmTextBox = New System.Windows.Forms.TextBox
        Me.wwtYyTextBox = New System.Windows.Forms.TextBox
        Me.wwtComboBox = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.wwbDdTextBox = New System.Windows.Forms.TextBox
        Me.wwbMmTextBox = New System.Windows.Forms.TextBox
        Me.wwbYyTextBox = New System.Windows.Forms.TextBox
        Me.wwbComboBox = New System.Windows.Forms.ComboBox
        Me.warekiSeirekiTabPage = New System.Windows.Forms.TabPage
        Me.wButton = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.wTodayDdTextBox = New System.Windows.Forms.TextBox
        Me.wTodayMmTextBox = New System.Windows.Forms.TextBox
        Me.wTodayYyTextBox = New System.Windows.Forms.TextBox
        Me.wNenreiTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.wBirthdayDdTextBox = New System.Windows.Forms.TextBox
        Me.wBirthdayMmTextBox = New System.Windows.Forms.TextBox
        Me.wBirthdayYyTextBox = New System.Windows.Forms.TextBox
        Me.gengoComboBox = New System.Windows.Forms.ComboBox
        Me.seirekiWarekiTabPage = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.swbDdTextBox = New System.Windows.Forms.TextBox
        Me.swbMmTextBox = New System.Windows.Forms.TextBox
        Me.swbYyTextBox = New System.Windows.Forms.TextBox
        Me.swKeisanButton = New System.Windows.Forms.Button
        Me.swNenreiTextBox = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.swtDdTextBox = New System.Windows.Forms.TextBox
        Me.swtMmTextBox = New System.Windows.Forms.TextBox
        Me.swtYyTextBox = New System.Windows.Forms.TextBox
        Me.swtComboBox = New System.Windows.Forms.ComboBox
        Me.seirekiSeirekiTabPage = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.sBirthdayDdTextBox = New System.Windows.Forms.TextBox
        Me.sBirthdayMmTextBox = New System.Windows.Forms.TextBox
        Me.sBirthdayYyTextBox = New System.Windows.Forms.TextBox
        Me.sButton = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.sTodayDdTextBox = New System.Windows.Forms.TextBox
        Me.sTodayMmTextBox = New System.Windows.Forms.TextBox
        Me.sTodayYyTextBox = New System.Windows.Forms.TextBox
        Me.sNenreiTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.warekiWarekiTabPage.SuspendLayout()
        Me.warekiSeirekiTabPage.SuspendLayout()
        Me.seirekiWarekiTabPage.SuspendLayout()
        Me.seirekiSeirekiTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.warekiWarekiTabPage)
        Me.TabControl1.Controls.Add(Me.warekiSeirekiTabPage)
        Me.TabControl1.Controls.Add(Me.seirekiWarekiTabPage)
        Me.TabControl1.Controls.Add(Me.seirekiSeirekiTabPage)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(288, 125)
        Me.TabControl1.TabIndex = 0
        '
        'warekiWarekiTabPage
        '
        Me.warekiWarekiTabPage.Controls.Add(Me.Button1)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label17)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwKeisanButton)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwNenreiTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label18)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label19)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwtDdTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwtMmTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwtYyTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwtComboBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label14)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label15)
        Me.warekiWarekiTabPage.Controls.Add(Me.Label16)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwbDdTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwbMmTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwbYyTextBox)
        Me.warekiWarekiTabPage.Controls.Add(Me.wwbComboBox)
        Me.warekiWarekiTabPage.Location = New System.Drawing.Point(4, 21)
        Me.warekiWarekiTabPage.Name = "warekiWarekiTabPage"
        Me.warekiWarekiTabPage.Size = New System.Drawing.Size(272, 100)
        Me.warekiWarekiTabPage.TabIndex = 2
        Me.warekiWarekiTabPage.Text = "和暦和暦"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(224, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "日現在"
        '
        'wwKeisanButton
        '
        Me.wwKeisanButton.Location = New System.Drawing.Point(192, 72)
        Me.wwKeisanButton.Name = "wwKeisanButton"
        Me.wwKeisanButton.TabIndex = 9
        Me.wwKeisanButton.Text = "計算"
        '
        'wwNenreiTextBox
        '
        Me.wwNenreiTextBox.Location = New System.Drawing.Point(112, 72)
        Me.wwNenreiTextBox.Name = "wwNenreiTextBox"
        Me.wwNenreiTextBox.ReadOnly = True
        Me.wwNenreiTextBox.Size = New System.Drawing.Size(48, 19)
        Me.wwNenreiTextBox.TabIndex = 21
        Me.wwNenreiTextBox.TabStop = False
        Me.wwNenreiTextBox.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(166, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 8)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "月"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(110, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "年"
        '
        'wwtDdTextBox
        '
        Me.wwtDdTextBox.Location = New System.Drawing.Point(190, 40)
        Me.wwtDdTextBox.Name = "wwtDdTextBox"
        Me.wwtDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwtDdTextBox.TabIndex = 8
        Me.wwtDdTextBox.Text = ""
        '
        'wwtMmTextBox
        '
        Me.wwtMmTextBox.Location = New System.Drawing.Point(134, 40)
        Me.wwtMmTextBox.Name = "wwtMmTextBox"
        Me.wwtMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwtMmTextBox.TabIndex = 7
        Me.wwtMmTextBox.Text = ""
        '
        'wwtYyTextBox
        '
        Me.wwtYyTextBox.Location = New System.Drawing.Point(78, 40)
        Me.wwtYyTextBox.Name = "wwtYyTextBox"
        Me.wwtYyTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwtYyTextBox.TabIndex = 6
        Me.wwtYyTextBox.Text = ""
        '
        'wwtComboBox
        '
        Me.wwtComboBox.Items.AddRange(New Object() {"昭和", "明治", "大正", "平成", "天正", "文禄", "慶長", "元和", "寛永", "正保", "慶安", "承応", "明暦", "万治", "寛文", "延宝", "天和", "貞亨", "元禄", "宝永", "正徳", "享保", "元文", "寛保", "延享", "寛延", "宝暦", "明和", "安永", "天明", "寛政", "享和", "文化", "文政", "天保", "弘化", "嘉永", "安政", "万延", "文久", "元治", "慶応"})
        Me.wwtComboBox.Location = New System.Drawing.Point(6, 40)
        Me.wwtComboBox.Name = "wwtComboBox"
        Me.wwtComboBox.Size = New System.Drawing.Size(64, 20)
        Me.wwtComboBox.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(224, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "日生まれ"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(168, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 8)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "月"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(112, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "年"
        '
        'wwbDdTextBox
        '
        Me.wwbDdTextBox.Location = New System.Drawing.Point(192, 8)
        Me.wwbDdTextBox.Name = "wwbDdTextBox"
        Me.wwbDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwbDdTextBox.TabIndex = 4
        Me.wwbDdTextBox.Text = ""
        '
        'wwbMmTextBox
        '
        Me.wwbMmTextBox.Location = New System.Drawing.Point(136, 8)
        Me.wwbMmTextBox.Name = "wwbMmTextBox"
        Me.wwbMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwbMmTextBox.TabIndex = 3
        Me.wwbMmTextBox.Text = ""
        '
        'wwbYyTextBox
        '
        Me.wwbYyTextBox.Location = New System.Drawing.Point(80, 8)
        Me.wwbYyTextBox.Name = "wwbYyTextBox"
        Me.wwbYyTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wwbYyTextBox.TabIndex = 2
        Me.wwbYyTextBox.Text = ""
        '
        'wwbComboBox
        '
        Me.wwbComboBox.Items.AddRange(New Object() {"昭和", "明治", "大正", "平成", "天正", "文禄", "慶長", "元和", "寛永", "正保", "慶安", "承応", "明暦", "万治", "寛文", "延宝", "天和", "貞亨", "元禄", "宝永", "正徳", "享保", "元文", "寛保", "延享", "寛延", "宝暦", "明和", "安永", "天明", "寛政", "享和", "文化", "文政", "天保", "弘化", "嘉永", "安政", "万延", "文久", "元治", "慶応"})
        Me.wwbComboBox.Location = New System.Drawing.Point(8, 8)
        Me.wwbComboBox.Name = "wwbComboBox"
        Me.wwbComboBox.Size = New System.Drawing.Size(64, 20)
        Me.wwbComboBox.TabIndex = 1
        '
        'warekiSeirekiTabPage
        '
        Me.warekiSeirekiTabPage.Controls.Add(Me.Button2)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wButton)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label7)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label4)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label5)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label6)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wTodayDdTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wTodayMmTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wTodayYyTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wNenreiTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label3)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label2)
        Me.warekiSeirekiTabPage.Controls.Add(Me.Label1)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wBirthdayDdTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wBirthdayMmTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.wBirthdayYyTextBox)
        Me.warekiSeirekiTabPage.Controls.Add(Me.gengoComboBox)
        Me.warekiSeirekiTabPage.Location = New System.Drawing.Point(4, 21)
        Me.warekiSeirekiTabPage.Name = "warekiSeirekiTabPage"
        Me.warekiSeirekiTabPage.Size = New System.Drawing.Size(272, 100)
        Me.warekiSeirekiTabPage.TabIndex = 0
        Me.warekiSeirekiTabPage.Text = "和暦西暦"
        '
        'wButton
        '
        Me.wButton.Location = New System.Drawing.Point(192, 72)
        Me.wButton.Name = "wButton"
        Me.wButton.TabIndex = 7
        Me.wButton.Text = "計算"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "西暦"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(224, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "日現在"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(168, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 8)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "月"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(112, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "年"
        '
        'wTodayDdTextBox
        '
        Me.wTodayDdTextBox.Location = New System.Drawing.Point(192, 40)
        Me.wTodayDdTextBox.Name = "wTodayDdTextBox"
        Me.wTodayDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wTodayDdTextBox.TabIndex = 6
        Me.wTodayDdTextBox.Text = ""
        '
        'wTodayMmTextBox
        '
        Me.wTodayMmTextBox.Location = New System.Drawing.Point(136, 40)
        Me.wTodayMmTextBox.Name = "wTodayMmTextBox"
        Me.wTodayMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wTodayMmTextBox.TabIndex = 5
        Me.wTodayMmTextBox.Text = ""
        '
        'wTodayYyTextBox
        '
        Me.wTodayYyTextBox.Location = New System.Drawing.Point(64, 40)
        Me.wTodayYyTextBox.Name = "wTodayYyTextBox"
        Me.wTodayYyTextBox.Size = New System.Drawing.Size(40, 19)
        Me.wTodayYyTextBox.TabIndex = 4
        Me.wTodayYyTextBox.Text = ""
        '
        'wNenreiTextBox
        '
        Me.wNenreiTextBox.Location = New System.Drawing.Point(112, 72)
        Me.wNenreiTextBox.Name = "wNenreiTextBox"
        Me.wNenreiTextBox.ReadOnly = True
        Me.wNenreiTextBox.Size = New System.Drawing.Size(48, 19)
        Me.wNenreiTextBox.TabIndex = 7
        Me.wNenreiTextBox.TabStop = False
        Me.wNenreiTextBox.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(224, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "日生まれ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(168, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 8)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "月"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(112, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "年"
        '
        'wBirthdayDdTextBox
        '
        Me.wBirthdayDdTextBox.Location = New System.Drawing.Point(192, 8)
        Me.wBirthdayDdTextBox.Name = "wBirthdayDdTextBox"
        Me.wBirthdayDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wBirthdayDdTextBox.TabIndex = 3
        Me.wBirthdayDdTextBox.Text = ""
        '
        'wBirthdayMmTextBox
        '
        Me.wBirthdayMmTextBox.Location = New System.Drawing.Point(136, 8)
        Me.wBirthdayMmTextBox.Name = "wBirthdayMmTextBox"
        Me.wBirthdayMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wBirthdayMmTextBox.TabIndex = 2
        Me.wBirthdayMmTextBox.Text = ""
        '
        'wBirthdayYyTextBox
        '
        Me.wBirthdayYyTextBox.Location = New System.Drawing.Point(80, 8)
        Me.wBirthdayYyTextBox.Name = "wBirthdayYyTextBox"
        Me.wBirthdayYyTextBox.Size = New System.Drawing.Size(24, 19)
        Me.wBirthdayYyTextBox.TabIndex = 1
        Me.wBirthdayYyTextBox.Text = ""
        '
        'gengoComboBox
        '
        Me.gengoComboBox.Items.AddRange(New Object() {"昭和", "明治", "大正", "平成", "天正", "文禄", "慶長", "元和", "寛永", "正保", "慶安", "承応", "明暦", "万治", "寛文", "延宝", "天和", "貞亨", "元禄", "宝永", "正徳", "享保", "元文", "寛保", "延享", "寛延", "宝暦", "明和", "安永", "天明", "寛政", "享和", "文化", "文政", "天保", "弘化", "嘉永", "安政", "万延", "文久", "元治", "慶応"})
        Me.gengoComboBox.Location = New System.Drawing.Point(8, 8)
        Me.gengoComboBox.Name = "gengoComboBox"
        Me.gengoComboBox.Size = New System.Drawing.Size(64, 20)
        Me.gengoComboBox.TabIndex = 0
        '
        'seirekiWarekiTabPage
        '
        Me.seirekiWarekiTabPage.Controls.Add(Me.Button3)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label20)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label23)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label24)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label25)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swbDdTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swbMmTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swbYyTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swKeisanButton)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swNenreiTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label21)
        Me.seirekiWarekiTabPage.Controls.Add(Me.Label22)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swtDdTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swtMmTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swtYyTextBox)
        Me.seirekiWarekiTabPage.Controls.Add(Me.swtComboBox)
        Me.seirekiWarekiTabPage.Location = New System.Drawing.Point(4, 21)
        Me.seirekiWarekiTabPage.Name = "seirekiWarekiTabPage"
        Me.seirekiWarekiTabPage.Size = New System.Drawing.Size(272, 100)
        Me.seirekiWarekiTabPage.TabIndex = 3
        Me.seirekiWarekiTabPage.Text = "西暦和暦"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(224, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "日現在"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(224, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "日生まれ"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(168, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 8)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "月"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(112, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "年"
        '
        'swbDdTextBox
        '
        Me.swbDdTextBox.Location = New System.Drawing.Point(192, 8)
        Me.swbDdTextBox.Name = "swbDdTextBox"
        Me.swbDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.swbDdTextBox.TabIndex = 34
        Me.swbDdTextBox.Text = ""
        '
        'swbMmTextBox
        '
        Me.swbMmTextBox.Location = New System.Drawing.Point(136, 8)
        Me.swbMmTextBox.Name = "swbMmTextBox"
        Me.swbMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.swbMmTextBox.TabIndex = 33
        Me.swbMmTextBox.Text = ""
        '
        'swbYyTextBox
        '
        Me.swbYyTextBox.Location = New System.Drawing.Point(64, 8)
        Me.swbYyTextBox.Name = "swbYyTextBox"
        Me.swbYyTextBox.Size = New System.Drawing.Size(40, 19)
        Me.swbYyTextBox.TabIndex = 32
        Me.swbYyTextBox.Text = ""
        '
        'swKeisanButton
        '
        Me.swKeisanButton.Location = New System.Drawing.Point(192, 72)
        Me.swKeisanButton.Name = "swKeisanButton"
        Me.swKeisanButton.TabIndex = 39
        Me.swKeisanButton.Text = "計算"
        '
        'swNenreiTextBox
        '
        Me.swNenreiTextBox.Location = New System.Drawing.Point(112, 72)
        Me.swNenreiTextBox.Name = "swNenreiTextBox"
        Me.swNenreiTextBox.ReadOnly = True
        Me.swNenreiTextBox.Size = New System.Drawing.Size(48, 19)
        Me.swNenreiTextBox.TabIndex = 30
        Me.swNenreiTextBox.TabStop = False
        Me.swNenreiTextBox.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(166, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 8)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "月"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(110, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "年"
        '
        'swtDdTextBox
        '
        Me.swtDdTextBox.Location = New System.Drawing.Point(190, 40)
        Me.swtDdTextBox.Name = "swtDdTextBox"
        Me.swtDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.swtDdTextBox.TabIndex = 38
        Me.swtDdTextBox.Text = ""
        '
        'swtMmTextBox
        '
        Me.swtMmTextBox.Location = New System.Drawing.Point(134, 40)
        Me.swtMmTextBox.Name = "swtMmTextBox"
        Me.swtMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.swtMmTextBox.TabIndex = 37
        Me.swtMmTextBox.Text = ""
        '
        'swtYyTextBox
        '
        Me.swtYyTextBox.Location = New System.Drawing.Point(78, 40)
        Me.swtYyTextBox.Name = "swtYyTextBox"
        Me.swtYyTextBox.Size = New System.Drawing.Size(24, 19)
        Me.swtYyTextBox.TabIndex = 36
        Me.swtYyTextBox.Text = ""
        '
        'swtComboBox
        '
        Me.swtComboBox.Items.AddRange(New Object() {"昭和", "明治", "大正", "平成", "天正", "文禄", "慶長", "元和", "寛永", "正保", "慶安", "承応", "明暦", "万治", "寛文", "延宝", "天和", "貞亨", "元禄", "宝永", "正徳", "享保", "元文", "寛保", "延享", "寛延", "宝暦", "明和", "安永", "天明", "寛政", "享和", "文化", "文政", "天保", "弘化", "嘉永", "安政", "万延", "文久", "元治", "慶応"})
        Me.swtComboBox.Location = New System.Drawing.Point(6, 40)
        Me.swtComboBox.Name = "swtComboBox"
        Me.swtComboBox.Size = New System.Drawing.Size(64, 20)
        Me.swtComboBox.TabIndex = 35
        '
        'seirekiSeirekiTabPage
        '
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Button4)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label11)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label12)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label13)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sBirthdayDdTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sBirthdayMmTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sBirthdayYyTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sButton)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label8)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label9)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.Label10)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sTodayDdTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sTodayMmTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sTodayYyTextBox)
        Me.seirekiSeirekiTabPage.Controls.Add(Me.sNenreiTextBox)
        Me.seirekiSeirekiTabPage.Location = New System.Drawing.Point(4, 21)
        Me.seirekiSeirekiTabPage.Name = "seirekiSeirekiTabPage"
        Me.seirekiSeirekiTabPage.Size = New System.Drawing.Size(280, 100)
        Me.seirekiSeirekiTabPage.TabIndex = 1
        Me.seirekiSeirekiTabPage.Text = "西暦西暦"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(216, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "日生まれ"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(160, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 8)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "月"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(104, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "年"
        '
        'sBirthdayDdTextBox
        '
        Me.sBirthdayDdTextBox.Location = New System.Drawing.Point(184, 8)
        Me.sBirthdayDdTextBox.Name = "sBirthdayDdTextBox"
        Me.sBirthdayDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.sBirthdayDdTextBox.TabIndex = 26
        Me.sBirthdayDdTextBox.Text = ""
        '
        'sBirthdayMmTextBox
        '
        Me.sBirthdayMmTextBox.Location = New System.Drawing.Point(128, 8)
        Me.sBirthdayMmTextBox.Name = "sBirthdayMmTextBox"
        Me.sBirthdayMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.sBirthdayMmTextBox.TabIndex = 25
        Me.sBirthdayMmTextBox.Text = ""
        '
        'sBirthdayYyTextBox
        '
        Me.sBirthdayYyTextBox.Location = New System.Drawing.Point(56, 8)
        Me.sBirthdayYyTextBox.Name = "sBirthdayYyTextBox"
        Me.sBirthdayYyTextBox.Size = New System.Drawing.Size(40, 19)
        Me.sBirthdayYyTextBox.TabIndex = 24
        Me.sBirthdayYyTextBox.Text = ""
        '
        'sButton
        '
        Me.sButton.Location = New System.Drawing.Point(184, 72)
        Me.sButton.Name = "sButton"
        Me.sButton.TabIndex = 30
        Me.sButton.Text = "計算"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(216, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "日現在"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(160, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 8)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "月"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(104, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "年"
        '
        'sTodayDdTextBox
        '
        Me.sTodayDdTextBox.Location = New System.Drawing.Point(184, 40)
        Me.sTodayDdTextBox.Name = "sTodayDdTextBox"
        Me.sTodayDdTextBox.Size = New System.Drawing.Size(24, 19)
        Me.sTodayDdTextBox.TabIndex = 29
        Me.sTodayDdTextBox.Text = ""
        '
        'sTodayMmTextBox
        '
        Me.sTodayMmTextBox.Location = New System.Drawing.Point(128, 40)
        Me.sTodayMmTextBox.Name = "sTodayMmTextBox"
        Me.sTodayMmTextBox.Size = New System.Drawing.Size(24, 19)
        Me.sTodayMmTextBox.TabIndex = 28
        Me.sTodayMmTextBox.Text = ""
        '
        'sTodayYyTextBox
        '
        Me.sTodayYyTextBox.Location = New System.Drawing.Point(56, 40)
        Me.sTodayYyTextBox.Name = "sTodayYyTextBox"
        Me.sTodayYyTextBox.Size = New System.Drawing.Size(40, 19)
        Me.sTodayYyTextBox.TabIndex = 27
        Me.sTodayYyTextBox.Text = ""
        '
        'sNenreiTextBox
        '
        Me.sNenreiTextBox.Location = New System.Drawing.Point(104, 72)
        Me.sNenreiTextBox.Name = "sNenreiTextBox"
        Me.sNenreiTextBox.ReadOnly = True
        Me.sNenreiTextBox.Size = New System.Drawing.Size(48, 19)
        Me.sNenreiTextBox.TabIndex = 16
        Me.sNenreiTextBox.TabStop = False
        Me.sNenreiTextBox.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.TabStop = False
        Me.Button1.Text = "?"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 23)
        Me.Button2.TabIndex = 25
        Me.Button2.TabStop = False
        Me.Button2.Text = "?"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 40
        Me.Button3.TabStop = False
        Me.Button3.Text = "?"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 72)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.TabStop = False
        Me.Button4.Text = "?"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(288, 125)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "年齢計算"
        Me.TabControl1.ResumeLayout(False)
        Me.warekiWarekiTabPage.ResumeLayout(False)
        Me.warekiSeirekiTabPage.ResumeLayout(False)
        Me.seirekiWarekiTabPage.ResumeLayout(False)
        Me.seirekiSeirekiTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
