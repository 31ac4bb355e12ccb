''' <summary>
''' MRT modes, the MRT window and radiant asymmetry. Dialogs are shown with Show, never ShowDialog,
''' and their OK is clicked as a user would.
''' </summary>
Public Class MRTTests

    ' The room that FrmVypocet_Load sets: 5 x 4 x 3 m, point at l 2,5, b 2, h 1,1, ceiling 18 °C.
    Private Sub VychoziMistnost()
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

    ' Sets the MRT mode flags as the mode dialog's OK does; VypocetTests uses it too.
    Friend Shared Sub Rezim(ByVal Cislo As Integer)
        RdbMRT1 = (Cislo = 1)
        RdbMRT2 = (Cislo = 2)
        RdbMRT3 = (Cislo = 3)
    End Sub

    Private Sub Smer(ByVal Cislo As Integer)
        RdbASYM1 = (Cislo = 1)
        RdbASYM2 = (Cislo = 2)
        RdbASYM3 = (Cislo = 3)
    End Sub

    Private Sub Povrch(ByVal CHStrop As Boolean, ByVal OTStrop As Boolean, ByVal CHStena As Boolean, ByVal OTStena As Boolean)
        RdbDefCHStrop = CHStrop
        RdbDefOTStrop = OTStrop
        RdbDefCHStena = CHStena
        RdbDefOTStena = OTStena
    End Sub

    ' Runs the action while a timer answers OK to each message box that it shows.
    Private Sub PotvrzujZpravy(ByVal Akce As Action)
        Using Casovac As New Timer With {.Interval = 50}
            AddHandler Casovac.Tick, Sub()
                                         For Each Okno As Form In Application.OpenForms
                                             If Okno.Modal Then
                                                 Okno.DialogResult = DialogResult.OK
                                                 Exit For
                                             End If
                                         Next
                                     End Sub
            Casovac.Start()
            Akce()
        End Using
    End Sub

    <Fact>
    Public Sub ModeDialogWritesTheChosenModeOnlyOnOK()
        Rezim(2)
        Using Dlg As New FrmStanMRT
            Dlg.Show()
            Assert.True(Dlg.RdbMRT2.Checked)
            Dlg.RdbMRT1.Checked = True
            Dlg.Close()
        End Using
        Assert.True(RdbMRT2)

        Using Dlg As New FrmStanMRT
            Dlg.Show()
            Dlg.RdbMRT3.Checked = True
            Dlg.BtnOK.PerformClick()
            Assert.Equal(DialogResult.OK, Dlg.DialogResult)
        End Using
        Assert.False(RdbMRT1)
        Assert.False(RdbMRT2)
        Assert.True(RdbMRT3)
    End Sub

    <Fact>
    Public Sub InMode1TheMrtFollowsTheAirTemperature()
        Rezim(1)
        Using Frm As New FrmVypocet
            Frm.TxtTA.Text = "22"
            Assert.Equal("22", Frm.TxtMRT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MrtWindowComputesTheMrtFromItsBoxes()
        VychoziMistnost()
        Using Okno As New FrmVypocetMRT
            Okno.Show()
            Okno.BtnOK.PerformClick()
            Assert.Equal(DialogResult.OK, Okno.DialogResult)
            ' View factors from the point: left and right wall 0,1518 each, front and back 0,1022
            ' each, floor 0,2962, ceiling 0,1959; (sum of F (t + 273,15)^4)^(1/4) - 273,15 = 25,30.
            Assert.Equal(25.3, MRTcalc, 2)

            For Each Box In {Okno.TxtTs1, Okno.TxtTs2, Okno.TxtTs3, Okno.TxtTs4, Okno.TxtTs5, Okno.TxtTs6}
                Box.Text = "20"
            Next
            Okno.BtnOK.PerformClick()
            Assert.Equal(20, MRTcalc, 3)

            ' A room size that is no number: the position checks show their message and keep the
            ' typed position, and OK then leaves the window open.
            Okno.TxtB.Text = "4m"
            Okno.TxtL.Text = "5m"
            Okno.DialogResult = DialogResult.None
            PotvrzujZpravy(Sub()
                               Okno.TxtX.Text = "3"
                               Okno.TxtY.Text = "3"
                               Okno.BtnOK.PerformClick()
                           End Sub)
            Assert.Equal({"3", "3"}, {Okno.TxtX.Text, Okno.TxtY.Text})
            Assert.Equal(DialogResult.None, Okno.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub AsymmetryDialogWritesDirectionAndSurfaceKind()
        Smer(1)
        Povrch(True, False, False, False)
        Using Dlg As New FrmAsymetrie
            Dlg.Show()
            Dlg.RdbPravaLeva.Checked = True
            Dlg.RdbOTStena.Checked = True
            Dlg.BtnOK.PerformClick()
        End Using
        Assert.Equal({False, True, False}, {RdbASYM1, RdbASYM2, RdbASYM3})
        Assert.Equal({False, False, False, True}, {RdbDefCHStrop, RdbDefOTStrop, RdbDefCHStena, RdbDefOTStena})
    End Sub

    <Fact>
    Public Sub CalculationInMode3ShowsTheAsymmetryAndItsCategory()
        VychoziMistnost()
        Rezim(3)
        Smer(1)
        Povrch(True, False, False, False)
        Using Frm As New FrmVypocet
            Frm.Vypocet()
            ' Plane radiant temperatures 21,45 °C towards the ceiling and 27 °C towards the floor.
            Assert.Equal("5,55", Frm.TxtDtpr.Text)
            Assert.Equal("A,B", Frm.TxtKategorieDtpr.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AsymmetryCategoryLimitsDependOnTheSurfaceKind()
        For Each Pripad In {({True, False, False, False, 14, 18}), ({False, True, False, False, 5, 7}),
                            ({False, False, True, False, 10, 13}), ({False, False, False, True, 23, 35})}
            Povrch(Pripad(0), Pripad(1), Pripad(2), Pripad(3))
            For Each Hodnota In {({Pripad(4) - 0.5, "A,B"}), ({(Pripad(4) + Pripad(5)) / 2, "C"}), ({Pripad(5) + 0.5, "XXX"})}
                Dtpr = Hodnota(0)
                Hodnoceni_Asymetrie()
                Assert.Equal(Hodnota(1), KategorieDtpr)
            Next
        Next
    End Sub

    <Fact>
    Public Sub EachDirectionComparesItsOwnPairOfSurfaces()
        ' The point in the middle of the room, so a cooler surface makes the two sides differ only
        ' in the direction that faces it. Ts1 left, Ts2 right, Ts3 front, Ts4 back, Ts5 floor,
        ' Ts6 ceiling.
        VychoziMistnost()
        Z = 1.5
        Dim Dvojice()() As Integer = {New Integer() {5, 6}, New Integer() {1, 2}, New Integer() {3, 4}}
        For Cislo = 1 To 3
            Smer(Cislo)
            For Chladny = 1 To 6
                Ts1 = If(Chladny = 1, 17, 27)
                Ts2 = If(Chladny = 2, 17, 27)
                Ts3 = If(Chladny = 3, 17, 27)
                Ts4 = If(Chladny = 4, 17, 27)
                Ts5 = If(Chladny = 5, 17, 27)
                Ts6 = If(Chladny = 6, 17, 27)
                Asymetrie()
                If Dvojice(Cislo - 1).Contains(Chladny) Then
                    Assert.InRange(Dtpr, 1.0F, 10.0F)
                Else
                    Assert.InRange(Dtpr, 0.0F, 0.01F)
                End If
            Next
        Next
    End Sub
End Class
