Module _4_MRT
    'Výpočet střední radiační teploty
    Public Sub VypocetMRT()

        'Cyklus pro každou stěnu v sálavé soustavě
        For i = 1 To 6
            'Rozměry objektu
            Rozmery()
            'Faktory tvaru a úhlové faktory
            F1 = 1 / 8 - 1 / (4 * Math.PI) * Math.Atan((vzd * Math.Sqrt(a1 ^ 2 + b1 ^ 2 + vzd ^ 2)) / (a1 * b1))
            ' Each term is the view factor of one of the four rectangles that the point's
            ' projection cuts the wall into, at distance vzd; it tends to 1/8 as vzd approaches 0.
            F2 = 1 / 8 - 1 / (4 * Math.PI) * Math.Atan((vzd * Math.Sqrt(a1 ^ 2 + b2 ^ 2 + vzd ^ 2)) / (a1 * b2))
            F3 = 1 / 8 - 1 / (4 * Math.PI) * Math.Atan((vzd * Math.Sqrt(a2 ^ 2 + b1 ^ 2 + vzd ^ 2)) / (a2 * b1))
            F4 = 1 / 8 - 1 / (4 * Math.PI) * Math.Atan((vzd * Math.Sqrt(a2 ^ 2 + b2 ^ 2 + vzd ^ 2)) / (a2 * b2))
            ' The MRT below is the fourth root of the summed F·T^4, which assumes the six wall
            ' factors add up to 1.
            F = F1 + F2 + F3 + F4
            'Úhlový faktor vynásobený čtvrtou mocninou absolutní teploty stěny
            TF4(i) = F * (Tsteny + 273.15) ^ 4
        Next

        'Teplota MRT
        MRTcalc = (TF4(1) + TF4(2) + TF4(3) + TF4(4) + TF4(5) + TF4(6)) ^ (1 / 4) - 273.15
    End Sub
    'Rozměry pro každou stěnu
    Public Sub Rozmery()
        'Přední stěna
        If (i = 1) Then
            ' The projection splits this wall into a1 + a2 = L by b1 + b2 = H, so X, Y and Z must
            ' lie within B, L and H or a side turns negative.
            a1 = Y
            a2 = L - Y
            b1 = H - Z
            b2 = Z
            vzd = X
            Tsteny = Ts1
            'Zadní stěna
        ElseIf (i = 2) Then
            a1 = Y
            a2 = L - Y
            b1 = H - Z
            b2 = Z
            vzd = B - X
            Tsteny = Ts2
            'Boční levá stěna
        ElseIf (i = 3) Then
            a1 = X
            a2 = B - X
            b1 = H - Z
            b2 = Z
            vzd = Y
            Tsteny = Ts3
            'Boční pravá stěna
        ElseIf (i = 4) Then
            a1 = X
            a2 = B - X
            b1 = H - Z
            b2 = Z
            vzd = L - Y
            Tsteny = Ts4
            'Strop
        ElseIf (i = 5) Then
            a1 = Y
            a2 = L - Y
            b1 = X
            b2 = B - X
            vzd = Z
            Tsteny = Ts5
            'Podlaha
        ElseIf (i = 6) Then
            a1 = Y
            a2 = L - Y
            b1 = X
            b2 = B - X
            vzd = H - Z
            Tsteny = Ts6
        End If

    End Sub
End Module
