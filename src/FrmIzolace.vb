''' <summary>
''' Window whose OK button closes it, storing no values.
''' </summary>
Public Class FrmIzolace

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub
End Class
