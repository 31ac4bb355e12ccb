''' <summary>
''' Edits the asymmetry settings stored as shared flags on _1_Deklarace. On load it copies the
''' stored flags into the radio buttons, and OK copies the button states back and sets
''' DialogResult.OK. Selecting one of the three asymmetry radio buttons shows its matching picture
''' and hides the other two.
''' </summary>
Public Class FrmAsymetrie

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' Flags are written back only here, so leaving the dialog any other way keeps the stored
        ' values unchanged.
        _1_Deklarace.RdbASYM1 = RdbStropPodlaha.Checked
        _1_Deklarace.RdbASYM2 = RdbPravaLeva.Checked
        _1_Deklarace.RdbASYM3 = RdbPredniZadni.Checked

        _1_Deklarace.RdbDefCHStrop = RdbCHStrop.Checked
        _1_Deklarace.RdbDefOTStrop = RdbOTStrop.Checked
        _1_Deklarace.RdbDefCHStena = RdbCHStena.Checked
        _1_Deklarace.RdbDefOTStena = RdbOTStena.Checked

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmAsymetrie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When a stored flag turns a button on, its CheckedChanged handler runs, so the picture
        ' for the saved choice is already shown on load.
        RdbStropPodlaha.Checked = _1_Deklarace.RdbASYM1
        RdbPravaLeva.Checked = _1_Deklarace.RdbASYM2
        RdbPredniZadni.Checked = _1_Deklarace.RdbASYM3

        RdbCHStrop.Checked = _1_Deklarace.RdbDefCHStrop
        RdbOTStrop.Checked = _1_Deklarace.RdbDefOTStrop
        RdbCHStena.Checked = _1_Deklarace.RdbDefCHStena
        RdbOTStena.Checked = _1_Deklarace.RdbDefOTStena
    End Sub

    Private Sub RdbStropPodlaha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbStropPodlaha.CheckedChanged
        PctAsymStrPdl.Visible = True
        PctAsymPredniZadni.Visible = False
        PctAsymPravaLeva.Visible = False
    End Sub

    Private Sub RdbPredniZadni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbPredniZadni.CheckedChanged
        PctAsymStrPdl.Visible = False
        PctAsymPredniZadni.Visible = True
        PctAsymPravaLeva.Visible = False
    End Sub

    Private Sub RdbPravaLeva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbPravaLeva.CheckedChanged
        PctAsymStrPdl.Visible = False
        PctAsymPredniZadni.Visible = False
        PctAsymPravaLeva.Visible = True
    End Sub
End Class
