Public Class FrmStanMRT

    ''' <summary>
    ''' Stored flags change only here; closing the dialog any other way leaves _1_Deklarace
    ''' unchanged.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        _1_Deklarace.RdbMRT1 = RdbMRT1.Checked
        _1_Deklarace.RdbMRT2 = RdbMRT2.Checked
        _1_Deklarace.RdbMRT3 = RdbMRT3.Checked

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmStanMRT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RdbMRT1.Checked = _1_Deklarace.RdbMRT1
        RdbMRT2.Checked = _1_Deklarace.RdbMRT2
        RdbMRT3.Checked = _1_Deklarace.RdbMRT3
    End Sub
End Class
