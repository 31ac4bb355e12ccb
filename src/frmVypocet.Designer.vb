Partial Class FrmVypocet
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TxtMRT As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents TxtRH As System.Windows.Forms.TextBox
	Friend WithEvents TxtTu As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents BtnVypocet As System.Windows.Forms.Button
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents TxtPMV As System.Windows.Forms.TextBox
	Friend WithEvents TxtPPD As System.Windows.Forms.TextBox
	Friend WithEvents TxtDR As System.Windows.Forms.TextBox
	Friend WithEvents TxtDtpr As System.Windows.Forms.TextBox
	Friend WithEvents TxtTo As System.Windows.Forms.TextBox
	Friend WithEvents TxtCLO As System.Windows.Forms.TextBox
	Friend WithEvents TxtMET As System.Windows.Forms.TextBox
	Friend WithEvents TxtWME As System.Windows.Forms.TextBox
	Friend WithEvents TxtTA As System.Windows.Forms.TextBox
	Friend WithEvents TxtVEL As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents LblPocit As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents PctGraf As System.Windows.Forms.PictureBox
	Friend WithEvents MnuStanMRT As System.Windows.Forms.MenuItem
	Friend WithEvents MnuStanoveniMRT As System.Windows.Forms.MenuItem
	Friend WithEvents MnuVypocet As System.Windows.Forms.MenuItem
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
	Friend WithEvents MnuExitItem As System.Windows.Forms.MenuItem
	Friend WithEvents CmbClo As System.Windows.Forms.ComboBox
	Friend WithEvents CmbMet As System.Windows.Forms.ComboBox
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents TxtKategorieTP As System.Windows.Forms.TextBox
	Friend WithEvents TxtKategorieDR As System.Windows.Forms.TextBox
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents TxtKategorieDtpr As System.Windows.Forms.TextBox
	Friend WithEvents MnuVypocetMRTItem As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents MnuIzolaceItem As System.Windows.Forms.MenuItem
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents RdbPracovni As System.Windows.Forms.RadioButton
	Friend WithEvents RdbBezny As System.Windows.Forms.RadioButton
	Friend WithEvents MnuAsymetrie As System.Windows.Forms.MenuItem
	Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
	Friend WithEvents MnuInfo As System.Windows.Forms.MenuItem

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVypocet))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.TxtTA = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.TxtMRT = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.TxtRH = New System.Windows.Forms.TextBox
		Me.TxtTu = New System.Windows.Forms.TextBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.TxtVEL = New System.Windows.Forms.TextBox
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.MenuItem8 = New System.Windows.Forms.MenuItem
		Me.MenuItem9 = New System.Windows.Forms.MenuItem
		Me.MnuInfo = New System.Windows.Forms.MenuItem
		Me.MenuItem5 = New System.Windows.Forms.MenuItem
		Me.MnuExitItem = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.MnuStanMRT = New System.Windows.Forms.MenuItem
		Me.MnuStanoveniMRT = New System.Windows.Forms.MenuItem
		Me.MnuVypocetMRTItem = New System.Windows.Forms.MenuItem
		Me.MnuAsymetrie = New System.Windows.Forms.MenuItem
		Me.MenuItem6 = New System.Windows.Forms.MenuItem
		Me.MnuIzolaceItem = New System.Windows.Forms.MenuItem
		Me.MenuItem7 = New System.Windows.Forms.MenuItem
		Me.MnuVypocet = New System.Windows.Forms.MenuItem
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MnuHelp = New System.Windows.Forms.MenuItem
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.RdbPracovni = New System.Windows.Forms.RadioButton
		Me.CmbClo = New System.Windows.Forms.ComboBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.TxtCLO = New System.Windows.Forms.TextBox
		Me.RdbBezny = New System.Windows.Forms.RadioButton
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.CmbMet = New System.Windows.Forms.ComboBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.TxtMET = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.TxtWME = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.StatusBar1 = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.TxtPMV = New System.Windows.Forms.TextBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.TxtPPD = New System.Windows.Forms.TextBox
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.TxtDR = New System.Windows.Forms.TextBox
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.TxtDtpr = New System.Windows.Forms.TextBox
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.TxtTo = New System.Windows.Forms.TextBox
		Me.BtnVypocet = New System.Windows.Forms.Button
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.PctGraf = New System.Windows.Forms.PictureBox
		Me.LblPocit = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.Label47 = New System.Windows.Forms.Label
		Me.TxtKategorieTP = New System.Windows.Forms.TextBox
		Me.TxtKategorieDR = New System.Windows.Forms.TextBox
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.TxtKategorieDtpr = New System.Windows.Forms.TextBox
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		CType(Me.PctGraf, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox6.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.TxtTA)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.TxtMRT)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.Label7)
		Me.GroupBox1.Controls.Add(Me.Label8)
		Me.GroupBox1.Controls.Add(Me.TxtRH)
		Me.GroupBox1.Controls.Add(Me.TxtTu)
		Me.GroupBox1.Controls.Add(Me.Label9)
		Me.GroupBox1.Controls.Add(Me.Label10)
		Me.GroupBox1.Controls.Add(Me.Label11)
		Me.GroupBox1.Controls.Add(Me.Label12)
		Me.GroupBox1.Controls.Add(Me.Label37)
		Me.GroupBox1.Controls.Add(Me.TxtVEL)
		Me.GroupBox1.Controls.Add(Me.Label38)
		Me.GroupBox1.Controls.Add(Me.Label39)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(320, 184)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Tepelný stav prostředí"
		'
		'TxtTA
		'
		Me.TxtTA.Location = New System.Drawing.Point(232, 24)
		Me.TxtTA.Name = "TxtTA"
		Me.TxtTA.Size = New System.Drawing.Size(48, 20)
		Me.TxtTA.TabIndex = 1
		Me.TxtTA.Text = "27"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(128, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Teplota vzduchu"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 16)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "Střední radiační teplota"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtMRT
		'
		Me.TxtMRT.Location = New System.Drawing.Point(232, 56)
		Me.TxtMRT.Name = "TxtMRT"
		Me.TxtMRT.Size = New System.Drawing.Size(48, 20)
		Me.TxtMRT.TabIndex = 2
		Me.TxtMRT.Text = "27"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(200, 24)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(16, 16)
		Me.Label3.TabIndex = 0
		Me.Label3.Text = "ta"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(200, 56)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(32, 16)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "MRT"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 88)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(160, 16)
		Me.Label5.TabIndex = 0
		Me.Label5.Text = "Rychlost proudění"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 152)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(160, 16)
		Me.Label6.TabIndex = 0
		Me.Label6.Text = "Intenzita turbulence"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(200, 120)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(32, 16)
		Me.Label7.TabIndex = 0
		Me.Label7.Text = "RH"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(200, 152)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(32, 16)
		Me.Label8.TabIndex = 0
		Me.Label8.Text = "Tu"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtRH
		'
		Me.TxtRH.Location = New System.Drawing.Point(232, 120)
		Me.TxtRH.Name = "TxtRH"
		Me.TxtRH.Size = New System.Drawing.Size(48, 20)
		Me.TxtRH.TabIndex = 4
		Me.TxtRH.Text = "60"
		'
		'TxtTu
		'
		Me.TxtTu.Location = New System.Drawing.Point(232, 152)
		Me.TxtTu.Name = "TxtTu"
		Me.TxtTu.Size = New System.Drawing.Size(48, 20)
		Me.TxtTu.TabIndex = 5
		Me.TxtTu.Text = "10"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(288, 24)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(24, 16)
		Me.Label9.TabIndex = 0
		Me.Label9.Text = "°C"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(288, 56)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(24, 16)
		Me.Label10.TabIndex = 0
		Me.Label10.Text = "°C"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(288, 120)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(24, 16)
		Me.Label11.TabIndex = 0
		Me.Label11.Text = "%"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(288, 152)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(24, 16)
		Me.Label12.TabIndex = 0
		Me.Label12.Text = "%"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label37
		'
		Me.Label37.Location = New System.Drawing.Point(8, 120)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(160, 16)
		Me.Label37.TabIndex = 0
		Me.Label37.Text = "Relativní vlhkost vzduchu"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtVEL
		'
		Me.TxtVEL.Location = New System.Drawing.Point(232, 88)
		Me.TxtVEL.Name = "TxtVEL"
		Me.TxtVEL.Size = New System.Drawing.Size(48, 20)
		Me.TxtVEL.TabIndex = 3
		Me.TxtVEL.Text = "0,1"
		'
		'Label38
		'
		Me.Label38.Location = New System.Drawing.Point(288, 88)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(26, 16)
		Me.Label38.TabIndex = 0
		Me.Label38.Text = "m/s"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label39
		'
		Me.Label39.Location = New System.Drawing.Point(200, 88)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(32, 16)
		Me.Label39.TabIndex = 0
		Me.Label39.Text = "w"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MnuStanMRT, Me.MenuItem3})
		'
		'MenuItem1
		'
		Me.MenuItem1.Index = 0
		Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8, Me.MenuItem9, Me.MnuInfo, Me.MenuItem5, Me.MnuExitItem})
		Me.MenuItem1.Text = "Soubor"
		'
		'MenuItem8
		'
		Me.MenuItem8.Enabled = False
		Me.MenuItem8.Index = 0
		Me.MenuItem8.Text = "Tisk..."
		'
		'MenuItem9
		'
		Me.MenuItem9.Index = 1
		Me.MenuItem9.Text = "-"
		'
		'MnuInfo
		'
		Me.MnuInfo.Enabled = False
		Me.MnuInfo.Index = 2
		Me.MnuInfo.Text = "Informace o projektu..."
		'
		'MenuItem5
		'
		Me.MenuItem5.Index = 3
		Me.MenuItem5.Text = "-"
		'
		'MnuExitItem
		'
		Me.MnuExitItem.Index = 4
		Me.MnuExitItem.Text = "Zavřít"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 1
		Me.MenuItem2.Text = "Nastavení"
		'
		'MnuStanMRT
		'
		Me.MnuStanMRT.Index = 2
		Me.MnuStanMRT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuStanoveniMRT, Me.MnuVypocetMRTItem, Me.MnuAsymetrie, Me.MenuItem6, Me.MnuIzolaceItem, Me.MenuItem7, Me.MnuVypocet})
		Me.MnuStanMRT.Text = "Výpočet"
		'
		'MnuStanoveniMRT
		'
		Me.MnuStanoveniMRT.Index = 0
		Me.MnuStanoveniMRT.Text = "Stanovení MRT..."
		'
		'MnuVypocetMRTItem
		'
		Me.MnuVypocetMRTItem.Enabled = False
		Me.MnuVypocetMRTItem.Index = 1
		Me.MnuVypocetMRTItem.Text = "Výpočet MRT..."
		'
		'MnuAsymetrie
		'
		Me.MnuAsymetrie.Enabled = False
		Me.MnuAsymetrie.Index = 2
		Me.MnuAsymetrie.Text = "Sálavá asymetrie..."
		'
		'MenuItem6
		'
		Me.MenuItem6.Index = 3
		Me.MenuItem6.Text = "-"
		'
		'MnuIzolaceItem
		'
		Me.MnuIzolaceItem.Index = 4
		Me.MnuIzolaceItem.Text = "Izolace oděvu..."
		'
		'MenuItem7
		'
		Me.MenuItem7.Index = 5
		Me.MenuItem7.Text = "-"
		'
		'MnuVypocet
		'
		Me.MnuVypocet.Index = 6
		Me.MnuVypocet.Text = "Proveď výpočet"
		'
		'MenuItem3
		'
		Me.MenuItem3.Index = 3
		Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuHelp})
		Me.MenuItem3.Text = "Nápověda"
		'
		'MnuHelp
		'
		Me.MnuHelp.Index = 0
		Me.MnuHelp.Text = "Manuál..."
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.RdbPracovni)
		Me.GroupBox2.Controls.Add(Me.CmbClo)
		Me.GroupBox2.Controls.Add(Me.Label13)
		Me.GroupBox2.Controls.Add(Me.Label14)
		Me.GroupBox2.Controls.Add(Me.Label15)
		Me.GroupBox2.Controls.Add(Me.TxtCLO)
		Me.GroupBox2.Controls.Add(Me.RdbBezny)
		Me.GroupBox2.Location = New System.Drawing.Point(8, 200)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(320, 112)
		Me.GroupBox2.TabIndex = 1
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Vlastnosti oděvu"
		'
		'RdbPracovni
		'
		Me.RdbPracovni.Location = New System.Drawing.Point(16, 24)
		Me.RdbPracovni.Name = "RdbPracovni"
		Me.RdbPracovni.Size = New System.Drawing.Size(144, 16)
		Me.RdbPracovni.TabIndex = 6
		Me.RdbPracovni.Text = "Pracovní oděv"
		'
		'CmbClo
		'
		Me.CmbClo.Location = New System.Drawing.Point(16, 48)
		Me.CmbClo.MaxDropDownItems = 5
		Me.CmbClo.MaxLength = 120
		Me.CmbClo.Name = "CmbClo"
		Me.CmbClo.Size = New System.Drawing.Size(288, 21)
		Me.CmbClo.TabIndex = 8
		Me.CmbClo.Text = "Spodky, košile s krátkým rukávem, lehké kalhoty, tenké ponožky, boty"
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(16, 80)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(128, 16)
		Me.Label13.TabIndex = 0
		Me.Label13.Text = "Tepelný odpor oděvu"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(200, 80)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(16, 16)
		Me.Label14.TabIndex = 0
		Me.Label14.Text = "Icl"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(288, 80)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(24, 16)
		Me.Label15.TabIndex = 0
		Me.Label15.Text = "clo"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtCLO
		'
		Me.TxtCLO.Location = New System.Drawing.Point(232, 80)
		Me.TxtCLO.Name = "TxtCLO"
		Me.TxtCLO.Size = New System.Drawing.Size(48, 20)
		Me.TxtCLO.TabIndex = 9
		Me.TxtCLO.Text = "0,3"
		'
		'RdbBezny
		'
		Me.RdbBezny.Checked = True
		Me.RdbBezny.Location = New System.Drawing.Point(168, 24)
		Me.RdbBezny.Name = "RdbBezny"
		Me.RdbBezny.Size = New System.Drawing.Size(128, 16)
		Me.RdbBezny.TabIndex = 7
		Me.RdbBezny.TabStop = True
		Me.RdbBezny.Text = "Běžný oděv"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.CmbMet)
		Me.GroupBox3.Controls.Add(Me.Label16)
		Me.GroupBox3.Controls.Add(Me.Label17)
		Me.GroupBox3.Controls.Add(Me.TxtMET)
		Me.GroupBox3.Controls.Add(Me.Label18)
		Me.GroupBox3.Controls.Add(Me.Label19)
		Me.GroupBox3.Controls.Add(Me.Label20)
		Me.GroupBox3.Controls.Add(Me.TxtWME)
		Me.GroupBox3.Controls.Add(Me.Label22)
		Me.GroupBox3.Location = New System.Drawing.Point(8, 320)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(320, 128)
		Me.GroupBox3.TabIndex = 2
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Činnost člověka"
		'
		'CmbMet
		'
		Me.CmbMet.Items.AddRange(New Object() {"Ležení", "Uvolněné sezení", "Činnost v sedě", "Lehká čínnost v stoje", "Středně namáhavá činnost vstoje", "Chůze po rovině 2 km/h", "Chůze po rovině 3 km/h", "Chůze po rovině 4 km/h", "Chůze po rovině 5 km/h"})
		Me.CmbMet.Location = New System.Drawing.Point(16, 24)
		Me.CmbMet.MaxDropDownItems = 5
		Me.CmbMet.Name = "CmbMet"
		Me.CmbMet.Size = New System.Drawing.Size(288, 21)
		Me.CmbMet.TabIndex = 10
		Me.CmbMet.Text = "Činnost v sedě"
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(16, 64)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(128, 16)
		Me.Label16.TabIndex = 0
		Me.Label16.Text = "Energetický výdej"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(208, 64)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(16, 16)
		Me.Label17.TabIndex = 0
		Me.Label17.Text = "M"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtMET
		'
		Me.TxtMET.Location = New System.Drawing.Point(232, 64)
		Me.TxtMET.Name = "TxtMET"
		Me.TxtMET.Size = New System.Drawing.Size(48, 20)
		Me.TxtMET.TabIndex = 11
		Me.TxtMET.Text = "1,2"
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(288, 64)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(24, 16)
		Me.Label18.TabIndex = 0
		Me.Label18.Text = "met"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(16, 96)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(160, 16)
		Me.Label19.TabIndex = 0
		Me.Label19.Text = "Užitečný mechanický výkon"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(208, 96)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(16, 16)
		Me.Label20.TabIndex = 0
		Me.Label20.Text = "W"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtWME
		'
		Me.TxtWME.Location = New System.Drawing.Point(232, 96)
		Me.TxtWME.Name = "TxtWME"
		Me.TxtWME.Size = New System.Drawing.Size(48, 20)
		Me.TxtWME.TabIndex = 12
		Me.TxtWME.Text = "0"
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(288, 96)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(24, 16)
		Me.Label22.TabIndex = 0
		Me.Label22.Text = "met"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(0, 458)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(88, 24)
		Me.PictureBox1.TabIndex = 5
		Me.PictureBox1.TabStop = False
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 487)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(674, 18)
		Me.StatusBar1.SizingGrip = False
		Me.StatusBar1.TabIndex = 6
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 340
		'
		'StatusBarPanel2
		'
		Me.StatusBarPanel2.Name = "StatusBarPanel2"
		Me.StatusBarPanel2.Text = "-"
		Me.StatusBarPanel2.Width = 340
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.Label21)
		Me.GroupBox4.Controls.Add(Me.Label23)
		Me.GroupBox4.Controls.Add(Me.Label24)
		Me.GroupBox4.Controls.Add(Me.TxtPMV)
		Me.GroupBox4.Controls.Add(Me.Label25)
		Me.GroupBox4.Controls.Add(Me.Label26)
		Me.GroupBox4.Controls.Add(Me.Label27)
		Me.GroupBox4.Controls.Add(Me.TxtPPD)
		Me.GroupBox4.Controls.Add(Me.Label28)
		Me.GroupBox4.Controls.Add(Me.Label29)
		Me.GroupBox4.Controls.Add(Me.TxtDR)
		Me.GroupBox4.Controls.Add(Me.Label30)
		Me.GroupBox4.Controls.Add(Me.Label31)
		Me.GroupBox4.Controls.Add(Me.TxtDtpr)
		Me.GroupBox4.Controls.Add(Me.Label32)
		Me.GroupBox4.Controls.Add(Me.Label33)
		Me.GroupBox4.Controls.Add(Me.Label34)
		Me.GroupBox4.Controls.Add(Me.Label35)
		Me.GroupBox4.Controls.Add(Me.Label36)
		Me.GroupBox4.Controls.Add(Me.TxtTo)
		Me.GroupBox4.Location = New System.Drawing.Point(344, 8)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(320, 184)
		Me.GroupBox4.TabIndex = 7
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Výsledky"
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(288, 56)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(24, 16)
		Me.Label21.TabIndex = 0
		Me.Label21.Text = "-"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(192, 56)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(32, 16)
		Me.Label23.TabIndex = 0
		Me.Label23.Text = "PMV"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label24
		'
		Me.Label24.Location = New System.Drawing.Point(16, 56)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(152, 16)
		Me.Label24.TabIndex = 0
		Me.Label24.Text = "Předpokládaný tepelný pocit"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtPMV
		'
		Me.TxtPMV.Enabled = False
		Me.TxtPMV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtPMV.Location = New System.Drawing.Point(232, 56)
		Me.TxtPMV.Name = "TxtPMV"
		Me.TxtPMV.Size = New System.Drawing.Size(48, 20)
		Me.TxtPMV.TabIndex = 1
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(192, 88)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(32, 16)
		Me.Label25.TabIndex = 0
		Me.Label25.Text = "PPD"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(16, 88)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(128, 16)
		Me.Label26.TabIndex = 0
		Me.Label26.Text = "Procento nespokojených"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label27
		'
		Me.Label27.Location = New System.Drawing.Point(288, 88)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(24, 16)
		Me.Label27.TabIndex = 0
		Me.Label27.Text = "%"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtPPD
		'
		Me.TxtPPD.Enabled = False
		Me.TxtPPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtPPD.Location = New System.Drawing.Point(232, 88)
		Me.TxtPPD.Name = "TxtPPD"
		Me.TxtPPD.Size = New System.Drawing.Size(48, 20)
		Me.TxtPPD.TabIndex = 1
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(16, 120)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(128, 16)
		Me.Label28.TabIndex = 0
		Me.Label28.Text = "Riziko vzniku průvanu"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(192, 120)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(32, 16)
		Me.Label29.TabIndex = 0
		Me.Label29.Text = "DR"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtDR
		'
		Me.TxtDR.Enabled = False
		Me.TxtDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtDR.Location = New System.Drawing.Point(232, 120)
		Me.TxtDR.Name = "TxtDR"
		Me.TxtDR.Size = New System.Drawing.Size(48, 20)
		Me.TxtDR.TabIndex = 1
		'
		'Label30
		'
		Me.Label30.Location = New System.Drawing.Point(288, 120)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(24, 16)
		Me.Label30.TabIndex = 0
		Me.Label30.Text = "%"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label31
		'
		Me.Label31.Location = New System.Drawing.Point(288, 152)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(24, 16)
		Me.Label31.TabIndex = 0
		Me.Label31.Text = "K"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtDtpr
		'
		Me.TxtDtpr.Enabled = False
		Me.TxtDtpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtDtpr.Location = New System.Drawing.Point(232, 152)
		Me.TxtDtpr.Name = "TxtDtpr"
		Me.TxtDtpr.Size = New System.Drawing.Size(48, 20)
		Me.TxtDtpr.TabIndex = 1
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(192, 152)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(32, 16)
		Me.Label32.TabIndex = 0
		Me.Label32.Text = "Dtpr"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(16, 152)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(128, 16)
		Me.Label33.TabIndex = 0
		Me.Label33.Text = "Sálavá asymetrie"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label34
		'
		Me.Label34.Location = New System.Drawing.Point(288, 24)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(24, 16)
		Me.Label34.TabIndex = 0
		Me.Label34.Text = "°C"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label35
		'
		Me.Label35.Location = New System.Drawing.Point(192, 24)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(32, 16)
		Me.Label35.TabIndex = 0
		Me.Label35.Text = "to"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label36
		'
		Me.Label36.Location = New System.Drawing.Point(16, 24)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(128, 16)
		Me.Label36.TabIndex = 0
		Me.Label36.Text = "Operativní teplota"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtTo
		'
		Me.TxtTo.Enabled = False
		Me.TxtTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtTo.Location = New System.Drawing.Point(232, 24)
		Me.TxtTo.Name = "TxtTo"
		Me.TxtTo.Size = New System.Drawing.Size(48, 20)
		Me.TxtTo.TabIndex = 1
		'
		'BtnVypocet
		'
		Me.BtnVypocet.Location = New System.Drawing.Point(584, 456)
		Me.BtnVypocet.Name = "BtnVypocet"
		Me.BtnVypocet.Size = New System.Drawing.Size(80, 24)
		Me.BtnVypocet.TabIndex = 13
		Me.BtnVypocet.Text = "Výpočet"
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.PctGraf)
		Me.GroupBox5.Controls.Add(Me.LblPocit)
		Me.GroupBox5.Controls.Add(Me.Label40)
		Me.GroupBox5.Controls.Add(Me.Label41)
		Me.GroupBox5.Controls.Add(Me.Label42)
		Me.GroupBox5.Controls.Add(Me.Label43)
		Me.GroupBox5.Controls.Add(Me.Label44)
		Me.GroupBox5.Controls.Add(Me.Label45)
		Me.GroupBox5.Controls.Add(Me.Label46)
		Me.GroupBox5.Location = New System.Drawing.Point(344, 200)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(320, 112)
		Me.GroupBox5.TabIndex = 9
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Slovní hodnocení tepelného pocitu"
		'
		'PctGraf
		'
		Me.PctGraf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PctGraf.Location = New System.Drawing.Point(38, 32)
		Me.PctGraf.Name = "PctGraf"
		Me.PctGraf.Size = New System.Drawing.Size(245, 16)
		Me.PctGraf.TabIndex = 1
		Me.PctGraf.TabStop = False
		'
		'LblPocit
		'
		Me.LblPocit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.LblPocit.Location = New System.Drawing.Point(96, 80)
		Me.LblPocit.Name = "LblPocit"
		Me.LblPocit.Size = New System.Drawing.Size(124, 16)
		Me.LblPocit.TabIndex = 0
		Me.LblPocit.Text = "Tepelný pocit"
		Me.LblPocit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label40
		'
		Me.Label40.Location = New System.Drawing.Point(72, 56)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(16, 16)
		Me.Label40.TabIndex = 0
		Me.Label40.Text = "-2"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label41
		'
		Me.Label41.Location = New System.Drawing.Point(32, 56)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(16, 16)
		Me.Label41.TabIndex = 0
		Me.Label41.Text = "-3"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label42
		'
		Me.Label42.Location = New System.Drawing.Point(112, 56)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(16, 16)
		Me.Label42.TabIndex = 0
		Me.Label42.Text = "-1"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label43
		'
		Me.Label43.Location = New System.Drawing.Point(155, 56)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(16, 16)
		Me.Label43.TabIndex = 0
		Me.Label43.Text = "0"
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label44
		'
		Me.Label44.Location = New System.Drawing.Point(196, 56)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(16, 16)
		Me.Label44.TabIndex = 0
		Me.Label44.Text = "1"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label45
		'
		Me.Label45.Location = New System.Drawing.Point(235, 56)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(16, 16)
		Me.Label45.TabIndex = 0
		Me.Label45.Text = "2"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label46
		'
		Me.Label46.Location = New System.Drawing.Point(274, 56)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(16, 16)
		Me.Label46.TabIndex = 0
		Me.Label46.Text = "3"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'GroupBox6
		'
		Me.GroupBox6.Controls.Add(Me.Label47)
		Me.GroupBox6.Controls.Add(Me.TxtKategorieTP)
		Me.GroupBox6.Controls.Add(Me.TxtKategorieDR)
		Me.GroupBox6.Controls.Add(Me.Label48)
		Me.GroupBox6.Controls.Add(Me.Label49)
		Me.GroupBox6.Controls.Add(Me.TxtKategorieDtpr)
		Me.GroupBox6.Location = New System.Drawing.Point(344, 320)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(320, 128)
		Me.GroupBox6.TabIndex = 10
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = "Kategorie tepelného prostředí"
		'
		'Label47
		'
		Me.Label47.Location = New System.Drawing.Point(16, 24)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(168, 16)
		Me.Label47.TabIndex = 0
		Me.Label47.Text = "Tepelný stav těla jako celku"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtKategorieTP
		'
		Me.TxtKategorieTP.Enabled = False
		Me.TxtKategorieTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtKategorieTP.Location = New System.Drawing.Point(232, 24)
		Me.TxtKategorieTP.Name = "TxtKategorieTP"
		Me.TxtKategorieTP.Size = New System.Drawing.Size(48, 20)
		Me.TxtKategorieTP.TabIndex = 1
		'
		'TxtKategorieDR
		'
		Me.TxtKategorieDR.Enabled = False
		Me.TxtKategorieDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtKategorieDR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtKategorieDR.Location = New System.Drawing.Point(232, 56)
		Me.TxtKategorieDR.Name = "TxtKategorieDR"
		Me.TxtKategorieDR.Size = New System.Drawing.Size(48, 20)
		Me.TxtKategorieDR.TabIndex = 1
		'
		'Label48
		'
		Me.Label48.Location = New System.Drawing.Point(16, 56)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(168, 16)
		Me.Label48.TabIndex = 0
		Me.Label48.Text = "Lokální diskomfort - průvan"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label49
		'
		Me.Label49.Location = New System.Drawing.Point(16, 88)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(200, 16)
		Me.Label49.TabIndex = 0
		Me.Label49.Text = "Lokální diskomfort - sálavá asymetrie"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TxtKategorieDtpr
		'
		Me.TxtKategorieDtpr.Enabled = False
		Me.TxtKategorieDtpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.TxtKategorieDtpr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtKategorieDtpr.Location = New System.Drawing.Point(232, 88)
		Me.TxtKategorieDtpr.Name = "TxtKategorieDtpr"
		Me.TxtKategorieDtpr.Size = New System.Drawing.Size(48, 20)
		Me.TxtKategorieDtpr.TabIndex = 1
		'
		'FrmVypocet
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(674, 505)
		Me.Controls.Add(Me.GroupBox6)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.BtnVypocet)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.Name = "FrmVypocet"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Tepelný komfort 2.1"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox4.PerformLayout()
		Me.GroupBox5.ResumeLayout(False)
		CType(Me.PctGraf, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox6.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

End Class
