''' <summary>
''' Redraws the PMV indicator on the control in Gr: black ticks first, then a red marker, then it
''' disposes the pens and the graphics.
''' </summary>
Module _3_Graf
    Public Sub Graf()
        Dim penOsa As Pen
        Dim penPMV As Pen
        G = Gr.CreateGraphics()
        G.Clear(Gr.BackColor)
        penPMV = New Pen(Color.Red, 3)
        penOsa = New Pen(Color.Black, 1)
        G.DrawLine(penOsa, 40, 0, 40, 16)
        G.DrawLine(penOsa, 80, 0, 80, 16)
        G.DrawLine(penOsa, 120, 0, 120, 16)
        G.DrawLine(penOsa, 160, 0, 160, 16)
        G.DrawLine(penOsa, 200, 0, 200, 16)
        ' Maps PMV -3..3 to x 0..240, so the ticks mark -2..2; PMV 0 gives 120.
        Grafx = (PMV + 3) * 40
        G.DrawLine(penPMV, Grafx, 0, Grafx, 16)
        penPMV.Dispose()
        penOsa.Dispose()
        G.Dispose()
    End Sub
End Module
