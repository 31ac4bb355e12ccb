''' <summary>
''' The main window's jobs, run through FrmVypocet with its designer defaults (ta 27, MRT 27,
''' w 0,1, RH 60, Tu 10, met 1,2, clo 0,5). Its Load shows the intro window modally, so no test
''' shows FrmVypocet; the flags that Load sets are set here instead.
''' </summary>
Public Class VypocetTests

    ''' <summary>
    ''' The startup class is read from assembly metadata, so the intro window can be checked without
    ''' running FrmVypocet's Load.
    ''' </summary>
    <Fact>
    Public Sub ProgramStartsWithTheMainWindowAndTheIntroClosesOnOK()
        Assert.Equal(GetType(FrmVypocet), GetType(FrmVypocet).Assembly.EntryPoint.DeclaringType)
        Dim Uvod As New FrmUvod
        ' Show rather than ShowDialog keeps the test from blocking, and Close disposes a modeless
        ' form, so IsDisposed proves that OK closed it.
        Uvod.Show()
        Uvod.BtnOK.PerformClick()
        Assert.True(Uvod.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalculationFillsAllResults()
        ' Mode 2 is set by hand because FrmVypocet's Load, which sets the mode flags, never runs
        ' here.
        MRTTests.Rezim(2)
        Using Frm As New FrmVypocet
            Frm.Vypocet()
            ' ta and MRT are both 27, so any weighting of the two gives an operative temperature
            ' of 27.
            Assert.Equal("27", Frm.TxtTo.Text)
            Assert.Equal("0,76", Frm.TxtPMV.Text)
            Assert.Equal("17,3", Frm.TxtPPD.Text)
            Assert.Equal("3,8", Frm.TxtDR.Text)
            Assert.Equal("Mírné teplo", Frm.LblPocit.Text)
            ' PPD 17,3 lies above the C row's 12 in the thresholds test below, giving XXX, while
            ' DR 3,8 lies under A's 5.
            Assert.Equal("XXX", Frm.TxtKategorieTP.Text)
            Assert.Equal("A", Frm.TxtKategorieDR.Text)
            Assert.Equal("-", Frm.TxtDtpr.Text)
            ' The red mark: 40 pixels per PMV unit from -3.
            Assert.Equal(150.6, Grafx, 1)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldMakesTheCalculationFail()
        MRTTests.Rezim(2)
        Using Frm As New FrmVypocet
            Frm.TxtRH.Text = ""
            ' ThrowsAny accepts any exception type, so the test does not pin down which step
            ' fails.
            Assert.ThrowsAny(Of Exception)(Sub() Frm.Vypocet())
        End Using
    End Sub

    <Fact>
    Public Sub OperativeTemperatureWeightFollowsAirSpeedBands()
        ' The shared fields are set directly and no form is built.
        TA = 22
        MRT = 26
        ' With to = A ta + (1 - A) MRT, the expected values imply A = 0,5 at 0,2 m/s, 0,53 at
        ' 0,25, 0,6 at 0,35, 0,65 at 0,5, 0,7 at 0,7 and 0,75 at 0,9.
        For Each Pripad In {({0.2F, 24.0F}), ({0.25F, 23.88F}), ({0.35F, 23.6F}), ({0.5F, 23.4F}), ({0.7F, 23.2F}), ({0.9F, 23.0F})}
            VEL = Pripad(0)
            OperativniTeplota()
            Assert.Equal(Pripad(1), toper, 3)
        Next
    End Sub

    <Fact>
    Public Sub SensationAndCategoriesFollowTheirThresholds()
        For Each Pripad In {({-3.0F, "Zima"}), ({-2.0F, "Chladno"}), ({-1.0F, "Mírné chladno"}), ({0.0F, "Neutrální"}),
                            ({1.0F, "Mírné teplo"}), ({2.0F, "Teplo"}), ({3.0F, "Horko"})}
            PMV = Pripad(0)
            TepelnyPocit()
            Assert.Equal(Pripad(1), PMVslovne)
        Next
        ' In each row PPD and DR fall in the same category, so one call checks both ratings.
        For Each Pripad In {({5.0F, 5.0F, "A"}), ({8.0F, 15.0F, "B"}), ({12.0F, 25.0F, "C"}), ({20.0F, 35.0F, "XXX"})}
            PPD = Pripad(0)
            DR = Pripad(1)
            TepelnyPocit()
            Assert.Equal(Pripad(2), KategorieTP)
            Assert.Equal(Pripad(2), KategorieDR)
        Next
    End Sub

    <Fact>
    Public Sub DraughtRateIsZeroBelowFiveCentimetresPerSecond()
        MRTTests.Rezim(2)
        Using Frm As New FrmVypocet
            ' 0,04 m/s lies below the 5 cm/s threshold, so DR shows "0".
            Frm.TxtVEL.Text = "0,04"
            Frm.Vypocet()
            Assert.Equal("0", Frm.TxtDR.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachActivitySetsItsMetabolicRate()
        ' "1,9" follows "2", so the values depend on item order rather than rising with the index.
        Dim Ocekavane() As String = {"0,8", "1", "1,2", "1,6", "2", "1,9", "2,4", "2,8", "3,4"}
        Using Frm As New FrmVypocet
            ' Matching counts make sure every activity in the list is checked.
            Assert.Equal(Ocekavane.Length, Frm.CmbMet.Items.Count)
            For n = 0 To Ocekavane.Length - 1
                Frm.CmbMet.SelectedIndex = n
                Assert.Equal(Ocekavane(n), Frm.TxtMET.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClothingKindFillsEnsemblesAndAnEnsembleSetsClo()
        Using Frm As New FrmVypocet
            ' Choosing a clothing kind refills CmbClo and fills TxtCLO from the first ensemble.
            Frm.RdbPracovni.Checked = True
            Assert.Equal("Spodky, kombinéza, ponožky, boty", Frm.CmbClo.Items(0))
            Assert.Equal("0,7", Frm.TxtCLO.Text)
            Frm.CmbClo.SelectedIndex = 7
            Assert.Equal("2,55", Frm.TxtCLO.Text)

            Frm.RdbBezny.Checked = True
            Assert.Equal("Kalhoty, tričko, šortky, ponožky, sandály", Frm.CmbClo.Items(0))
            Assert.Equal("0,5", Frm.TxtCLO.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InsulationWindowListsTheCloThatEachEnsembleSets()
        ' Dictionary.Add throws on a repeated key, so the same ensemble name under both kinds
        ' fails the test.
        Dim Zvolene As New Dictionary(Of String, Double)
        Using Frm As New FrmVypocet
            For Each Druh In {Frm.RdbPracovni, Frm.RdbBezny}
                Druh.Checked = True
                For n = 0 To Frm.CmbClo.Items.Count - 1
                    Frm.CmbClo.SelectedIndex = n
                    Zvolene.Add(Frm.CmbClo.Text, CDbl(Frm.TxtCLO.Text))
                Next
            Next
        End Using
        Using Okno As New FrmIzolace
            Assert.Equal(Zvolene.Count, Okno.LvwIzolace.Items.Count)
            For Each Polozka As ListViewItem In Okno.LvwIzolace.Items
                ' Both sides go through CDbl, so "0,70" and "0,7" compare equal.
                Assert.Equal(Zvolene(Polozka.Text), CDbl(Polozka.SubItems(1).Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheOpenWindows()
        Dim Okno As New FrmIzolace
        Okno.Show()
        Using Frm As New FrmVypocet
            Frm.MnuExitItem.PerformClick()
        End Using
        ' The window was open only through Show, so its disposal shows that the exit item closed
        ' it.
        Assert.True(Okno.IsDisposed)
    End Sub
End Class
