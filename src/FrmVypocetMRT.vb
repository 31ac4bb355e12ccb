' Edits the room sizes L, B, H, a position Y, X, Z inside the room and six temperatures Ts1 to
' Ts6, all kept in shared variables from the imported modules. Load copies those variables into
' the text boxes. Each position box is checked against its matching size on every edit and again
' when OK is pressed. OK writes the boxes back to the variables, runs VypocetMRT and closes with
' DialogResult.OK, but keeps the dialog open if any value fails to convert.
Imports Tepelny_komfort_1_1._1_Deklarace
Imports Tepelny_komfort_1_1._4_MRT

Public Class FrmVypocetMRT

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' Kontrola dat
        KontrolaX()
        KontrolaY()
        KontrolaZ()

        ' Načtení dat do proměnných
        Try
            ' The Text strings convert implicitly. A failed conversion jumps to the Catch, and any
            ' variables assigned before it keep their new values.
            L = TxtL.Text
            B = TxtB.Text
            H = TxtH.Text
            Y = TxtY.Text
            X = TxtX.Text
            Z = TxtZ.Text

            Ts1 = TxtTs1.Text
            Ts2 = TxtTs2.Text
            Ts3 = TxtTs3.Text
            Ts4 = TxtTs4.Text
            Ts5 = TxtTs5.Text
            Ts6 = TxtTs6.Text

            VypocetMRT()
        Catch
            MessageBox.Show("Musíte zadat platné hodnoty!", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmVypocetMRT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sizes are filled before the positions because setting a position box fires its
        ' TextChanged check, which reads the matching size box.
        TxtL.Text = L
        TxtB.Text = B
        TxtH.Text = H
        TxtY.Text = Y
        TxtX.Text = X
        TxtZ.Text = Z

        TxtTs1.Text = Ts1
        TxtTs2.Text = Ts2
        TxtTs3.Text = Ts3
        TxtTs4.Text = Ts4
        TxtTs5.Text = Ts5
        TxtTs6.Text = Ts6
    End Sub

    ''' <summary>
    ''' Runs on every edit, so an emptied or partly typed value lands in the Catch and is replaced
    ''' at once, unless the room size is not a number either.
    ''' </summary>
    Private Sub TxtY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtY.TextChanged
        KontrolaY()
    End Sub

    Private Sub TxtX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtX.TextChanged
        KontrolaX()
    End Sub

    Private Sub TxtZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtZ.TextChanged
        KontrolaZ()
    End Sub

    Private Sub KontrolaX()
        ' Kontrola polohy písmena X
        Try
            ' Or evaluates both sides, and a non-numeric box makes CDbl throw into the Catch. For
            ' example, a width of 4 and a position of 5 resets the position to 2. The new text
            ' fires TxtX_TextChanged, which checks the value again.
            If CDbl(TxtX.Text) > CDbl(TxtB.Text) Or TxtX.Text < 0 Then
                MessageBox.Show("Poloha b je větší než šířka místnosti!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TxtX.Text = TxtB.Text / 2
            End If
        Catch
            MessageBox.Show("Musíte zadávat platné hodnoty!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            If IsNumeric(TxtB.Text) Then TxtX.Text = TxtB.Text / 2
            Return
        End Try
    End Sub

    Private Sub KontrolaY()
        ' Kontrola polohy písmena Y
        Try
            If CDbl(TxtY.Text) > CDbl(TxtL.Text) Or TxtY.Text < 0 Then
                MessageBox.Show("Poloha l je větší než délka místnosti!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TxtY.Text = TxtL.Text / 2
            End If
        Catch
            MessageBox.Show("Musíte zadávat platné hodnoty!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            If IsNumeric(TxtL.Text) Then TxtY.Text = TxtL.Text / 2
            Return
        End Try
    End Sub

    Private Sub KontrolaZ()
        ' Kontrola polohy písmena Z
        Try
            If CDbl(TxtZ.Text) > CDbl(TxtH.Text) Or TxtZ.Text < 0 Then
                MessageBox.Show("Poloha h je větší než výška místnosti!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Unlike X and Y, the height position falls back to the fixed value 1.1 rather
                ' than to half the room height.
                TxtZ.Text = 1.1
            End If
        Catch
            MessageBox.Show("Musíte zadávat platné hodnoty!", "Chyba zadání", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TxtZ.Text = 1.1
            Return
        End Try
    End Sub
End Class
