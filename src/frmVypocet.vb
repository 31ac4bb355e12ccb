''' <summary>
''' Main calculation window for a thermal-comfort assessment. It reads the form's inputs into shared
''' variables and runs the calculation routines in a fixed order. It then writes the rounded results
''' and a chart back to the form. Dialogs opened from the menu set shared flags (RdbMRT1–3,
''' RdbASYM1–3) and values such as MRTcalc, which the handlers here read after each dialog closes.
''' The load handler must set the defaults before any menu is used, because the MRT and asymmetry
''' branches depend on exactly one flag in each group being True.
''' </summary>
Public Class FrmVypocet

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		' A culture with an empty NaN symbol (Mono's cs-CZ) reads an empty field as NaN instead of
		' failing; "NaN" keeps the conversion error that the callers of Vypocet catch.
		If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NaNSymbol = "" Then
			' CultureInfo.CurrentCulture can be read-only, so the NaN symbol is changed on a
			' writable clone instead.
			Dim Kultura As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture.Clone()
			Kultura.NumberFormat.NaNSymbol = "NaN"
			' Only the current thread is changed, which is the UI thread that runs the event
			' handlers and Vypocet.
			System.Threading.Thread.CurrentThread.CurrentCulture = Kultura
		End If

	End Sub

    '================Vstupní podíl hodnot===========================================

    Private Sub FrmVypocet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Přiřazení defaultních hodnot
        Me.Visible = False
        ' ShowDialog blocks and the main form is hidden meanwhile, so the defaults below are
        ' assigned only after the intro window closes.
        Dim UvodniOkno As New FrmUvod
        UvodniOkno.ShowDialog()


        StatusBarPanel1.Text = "Stanovení MRT: Přímé zadání"

        ' Default mode is direct MRT entry with ceiling–floor asymmetry, which matches the status
        ' text set above.
        RdbMRT1 = False
        RdbMRT2 = True
        RdbMRT3 = False
        RdbASYM1 = True
        RdbASYM2 = False
        RdbASYM3 = False

        RdbDefCHStrop = True
        RdbDefOTStrop = False
        RdbDefCHStena = False
        RdbDefOTStena = False

        ' Default dimensions and coordinates; below, the first five Ts values start at 27 and the
        ' sixth at 18.
        L = 5
        B = 4
        H = 3
        Y = 2.5
        X = 2
        Z = 1.1

        Ts1 = 27
        Ts2 = 27
        Ts3 = 27
        Ts4 = 27
        Ts5 = 27
        Ts6 = 18

    End Sub

    Private Sub MnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuInfo.Click

    End Sub

    Private Sub MnuExitItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuExitItem.Click
        Application.Exit()

    End Sub

    Private Sub MnuStanoveniMRT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuStanoveniMRT.Click
        Dim StanMRT As New FrmStanMRT
        ' The dialog sets the RdbMRT flags, and the branches below read them only after it closes.
        StanMRT.ShowDialog()

        '=====================Podstatny kod programu==============================================


        If RdbMRT1 = True Then
            ' In mode 1 MRT mirrors the air temperature; TxtTA_TextChanged keeps the two in step
            ' afterwards.
            TxtMRT.Enabled = False
            TxtMRT.Text = TxtTA.Text
            MnuVypocetMRTItem.Enabled = False
            MnuAsymetrie.Enabled = False
            StatusBarPanel1.Text = "Stanovení MRT: Odpovídá přibližně teplotě vzduchu"

        ElseIf RdbMRT2 = True Then
            TxtMRT.Enabled = True
            MnuVypocetMRTItem.Enabled = False
            MnuAsymetrie.Enabled = False
            StatusBarPanel1.Text = "Stanovení MRT: Přímé zadání"


        ElseIf RdbMRT3 = True Then
            ' Mode 3 computes MRT, so manual entry is disabled and both follow-up menus are
            ' enabled.
            TxtMRT.Enabled = False

            MnuVypocetMRTItem.Enabled = True
            MnuAsymetrie.Enabled = True

            Dim VypocetMRT As New FrmVypocetMRT
            VypocetMRT.ShowDialog()

            ' MRTcalc is written by the MRT dialog and rounded to two places, e.g. 24.567 becomes
            ' 24.57, shown in the current culture's format.
            TxtMRT.Text = Math.Round(MRTcalc, 2)
            StatusBarPanel1.Text = "Stanovení MRT: Výpočet z povrchových teplot okolních stěn"
            ' Fills in a default asymmetry label only if none has been chosen yet, keeping an
            ' earlier choice.
            If StatusBarPanel2.Text = "-" Then StatusBarPanel2.Text = "Asymetrie RT: Strop - podlaha"

        End If

        '======================Konec  kódu ==============================================
    End Sub

   
    Private Sub MnuAsymetrie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAsymetrie.Click
        Dim Asymetr As New FrmAsymetrie
        Asymetr.ShowDialog()

        ' The asymmetry label is only meaningful when MRT comes from surface temperatures;
        ' otherwise the panel is left unchanged.
        If RdbMRT3 = True Then

            If RdbASYM1 = True Then
                StatusBarPanel2.Text = "Asymetrie RT: Strop - podlaha"

            ElseIf RdbASYM2 = True Then
                StatusBarPanel2.Text = "Asymetrie RT: Stěna pravá - levá"

            ElseIf RdbASYM3 = True Then
                StatusBarPanel2.Text = "Asymetrie RT: Stěna přední - zadní"
            End If
        End If
    End Sub

    Private Sub MnuVypocetMRTItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuVypocetMRTItem.Click
        Dim VypocetMRT As New FrmVypocetMRT
        VypocetMRT.ShowDialog()


        ' Only MRT is refreshed here; the results stay stale until the calculation is run again.
        TxtMRT.Text = Math.Round(MRTcalc, 2)

    End Sub

    Private Sub MnuIzolaceItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuIzolaceItem.Click
        Dim Izolace As New FrmIzolace
        Izolace.ShowDialog()
    End Sub

    Private Sub MnuVypocet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuVypocet.Click

        ' Any failure inside Vypocet, including a conversion error from an empty or non-numeric
        ' field, produces the same generic message.
        Try
            Vypocet()
        Catch ex As Exception
            MessageBox.Show("Chyba výpočtu!", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub TxtTA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTA.TextChanged
        If RdbMRT1 = True Then
            ' Copies the text as is, so an invalid air temperature also makes MRT invalid and
            ' fails in Vypocet.
            TxtMRT.Text = TxtTA.Text
        End If
    End Sub

    Private Sub CmbMet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMet.SelectedIndexChanged

        ' Each activity label maps to a fixed MET value; text that matches no label leaves TxtMET
        ' unchanged. The Double is converted to text in the current culture, so it converts back
        ' cleanly in Vypocet.
        If CmbMet.Text = "Ležení" Then TxtMET.Text = 0.8
        If CmbMet.Text = "Uvolněné sezení" Then TxtMET.Text = 1.0
        If CmbMet.Text = "Činnost v sedě" Then TxtMET.Text = 1.2
        If CmbMet.Text = "Lehká čínnost v stoje" Then TxtMET.Text = 1.6
        If CmbMet.Text = "Středně namáhavá činnost vstoje" Then TxtMET.Text = 2.0
        If CmbMet.Text = "Chůze po rovině 2 km/h" Then TxtMET.Text = 1.9
        If CmbMet.Text = "Chůze po rovině 3 km/h" Then TxtMET.Text = 2.4
        If CmbMet.Text = "Chůze po rovině 4 km/h" Then TxtMET.Text = 2.8
        If CmbMet.Text = "Chůze po rovině 5 km/h" Then TxtMET.Text = 3.4
    End Sub

    Private Sub RdbPracovni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbPracovni.CheckedChanged
        ' The list is rebuilt from scratch, so switching clothing groups never mixes items from
        ' both groups.
        CmbClo.Items.Clear()

        ' The preset text and value must match the pair listed in CmbClo_SelectedIndexChanged
        ' (here 0.7).
        CmbClo.Text = "Spodky, kombinéza, ponožky, boty"
        TxtCLO.Text = 0.7

        With CmbClo.Items

            .Add("Spodky, kombinéza, ponožky, boty")
            .Add("Spodky, košile, kombinéza, ponožky, boty")
            .Add("Spodky, košile, kalhoty, prac. šaty, ponožky, boty")
            .Add("Krátké spodní prádlo, košile, kalhoty, bunda, ponožky, boty")
            .Add("Dlouhé spodní prádlo, termobunda, ponožky, boty")
            .Add("Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty")
            .Add("Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty, čepice, rukavice")
            .Add("Dlouhé spodní prádlo, termobunda a kalhoty, parka, silná kombinéza, ponožky, boty, čepice, rukavice")

        End With
    End Sub

    Private Sub RdbBezny_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbBezny.CheckedChanged
        CmbClo.Items.Clear()

        ' Preset pair for everyday clothing; CmbClo_SelectedIndexChanged gives the same 0.5 for
        ' this text.
        CmbClo.Text = "Spodky, košile s kr. rukávem, lehké kalhoty, ponožky, boty"
        TxtCLO.Text = 0.5

        With CmbClo.Items

            .Add("Kalhoty, tričko, šortky, ponožky, sandály")
            .Add("Spodky, košile s kr. rukávem, lehké kalhoty, ponožky, boty")
            .Add("Kalhotky, spodnička, punčochy, šaty, střevíce")
            .Add("Spodní prádlo, košile, kalhoty, ponožky, boty")
            .Add("Kalhotky, košile, kalhoty, bunda, ponožky, boty")
            .Add("Kalhotky, punčochy, halenka, dlouhá sukně, bunda, boty")
            .Add("Dlouhé spodní prádlo, košile, kalhoty, svetr, bunda, ponožky, boty")
            .Add("Krátké spodní prádlo, košile, kalhoty, vesta, bunda, kabát, ponožky, boty")

        End With
    End Sub

    ''' <summary>
    ''' One lookup covers both clothing lists; every label is distinct, so at most one assignment
    ''' applies. Unmatched text keeps the previous CLO.
    ''' </summary>
    Private Sub CmbClo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbClo.SelectedIndexChanged

        If CmbClo.Text = "Kalhoty, tričko, šortky, ponožky, sandály" Then TxtCLO.Text = 0.3

        If CmbClo.Text = "Spodky, košile s kr. rukávem, lehké kalhoty, ponožky, boty" Then TxtCLO.Text = 0.5
        If CmbClo.Text = "Kalhotky, spodnička, punčochy, šaty, střevíce" Then TxtCLO.Text = 0.7
        If CmbClo.Text = "Spodní prádlo, košile, kalhoty, ponožky, boty" Then TxtCLO.Text = 0.7

        If CmbClo.Text = "Kalhotky, košile, kalhoty, bunda, ponožky, boty" Then TxtCLO.Text = 1.0
        If CmbClo.Text = "Kalhotky, punčochy, halenka, dlouhá sukně, bunda, boty" Then TxtCLO.Text = 1.1
        If CmbClo.Text = "Dlouhé spodní prádlo, košile, kalhoty, svetr, bunda, ponožky, boty" Then TxtCLO.Text = 1.3
        If CmbClo.Text = "Krátké spodní prádlo, košile, kalhoty, vesta, bunda, kabát, ponožky, boty" Then TxtCLO.Text = 1.5

        If CmbClo.Text = "Spodky, kombinéza, ponožky, boty" Then TxtCLO.Text = 0.7
        If CmbClo.Text = "Spodky, košile, kombinéza, ponožky, boty" Then TxtCLO.Text = 0.8
        If CmbClo.Text = "Spodky, košile, kalhoty, prac. šaty, ponožky, boty" Then TxtCLO.Text = 0.9

        If CmbClo.Text = "Krátké spodní prádlo, košile, kalhoty, bunda, ponožky, boty" Then TxtCLO.Text = 1.0
        If CmbClo.Text = "Dlouhé spodní prádlo, termobunda, ponožky, boty" Then TxtCLO.Text = 1.2
        If CmbClo.Text = "Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty" Then TxtCLO.Text = 1.4
        If CmbClo.Text = "Krátké spodní prádlo, košile, kalhoty, bunda, silná prošívaná venkovní bunda a kombinéza, ponožky, boty, čepice, rukavice" Then TxtCLO.Text = 2.0
        If CmbClo.Text = "Dlouhé spodní prádlo, termobunda a kalhoty, parka, silná kombinéza, ponožky, boty, čepice, rukavice" Then TxtCLO.Text = 2.55

    End Sub

    Private Sub BtnVypocet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVypocet.Click
        Try
            ' Same guarded call as the menu item, so the button and the menu behave identically on
            ' bad input.
            Vypocet()
        Catch ex As Exception
            MessageBox.Show("Chyba výpočtu!", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Reads every input as text and converts it implicitly to the shared numeric variables, so a
    ''' bad field throws before any result is shown. The routines then run in order, and the outputs
    ''' are written afterwards.
    ''' </summary>
    Public Sub Vypocet()
        '---Deklarace výpočtových proměnných---

        TA = TxtTA.Text

        ' The conversion uses the thread culture set in the constructor, so in cs-CZ a decimal
        ' comma is expected.
        MRT = TxtMRT.Text

        RH = TxtRH.Text
        Tu = TxtTu.Text
        VEL = TxtVEL.Text

        MET = TxtMET.Text
        CLO = TxtCLO.Text
        WME = TxtWME.Text

        '----Výpočty----
        OperativniTeplota()

        ' Runs after the operative temperature and before TepelnyPocit, which reads the PMV result
        ' to set the verbal sensation and categories.
        VypocetPMV()

        TepelnyPocit()

        ' Radiant asymmetry needs the wall surface temperatures, which exist only in mode 3.
        If RdbMRT3 = True Then
            Asymetrie()
        End If


        '----Příprava pro výpis----------------------------------
        TxtTo.Text = Math.Round(toper, 2)
        ' PMV is rounded to two places, while PPD and DR below use one place, e.g. a PPD of 7.46
        ' shows as 7.5.
        TxtPMV.Text = Math.Round(PMV, 2)
        LblPocit.Text = PMVslovne

        TxtPPD.Text = Math.Round(PPD, 1)
        TxtDR.Text = Math.Round(DR, 1)

        TxtKategorieTP.Text = KategorieTP
        TxtKategorieDR.Text = KategorieDR

        ' In modes 1 and 2 no Dtpr is computed, so its fields show "-" instead of a stale value.
        If RdbMRT1 = True Or RdbMRT2 = True Then
            TxtDtpr.Text = "-"
            TxtKategorieDtpr.Text = "-"

        ElseIf RdbMRT3 = True Then
            TxtDtpr.Text = Math.Round(Dtpr, 2)
            TxtKategorieDtpr.Text = KategorieDtpr

        End If


        '-----------Vypsání grafu--------------------------

        Gr = PctGraf

        ' Graf draws into the picture box assigned to Gr just above, so that assignment must come
        ' first.
        Graf()

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click

        Try
            ' Opens the PDF at a fixed install path with the system's associated viewer. A missing
            ' file or viewer throws and is reported below.
            System.Diagnostics.Process.Start("C:\Program Files\WelroTro\Tepelny komfort\Support\Help.pdf")

        Catch ex As Exception
            MessageBox.Show("Nápovědu nelze otevřít!", "Chyba!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try

    End Sub
End Class
