''' <summary>
''' Computes two radiant temperatures at one point, facing opposite ways, then grades the difference
''' between them. The module-level counter i runs through five steps. At each step a dimension
''' routine writes shared ratios (AB1, AB2, CB1, CB2 or A1C, A2C, B1C, B2C) and the wall temperature
''' Tsteny. These become point-to-rectangle view factors, and the factor times the absolute
''' temperature to the fourth power is stored in TF4(i). The first loop must be summed into tpr1
''' before the second loop overwrites TF4 for tpr2. Flags RdbASYM1 to RdbASYM3 pick the dimension
''' set, and four other flags pick the grading thresholds.
''' </summary>
Module _5_Asymetrie
    Public Sub Asymetrie()

        ' The dimension routines read i to pick the surface. Steps 1 to 4 are side walls and step
        ' 5 is the surface facing the point.
        i = 1
        Do
            'určení rozměrů pro výpočet parametrů
            If RdbASYM1 Then RozmeryPripadA_tpr1()
            ' If more than one flag is set, each called routine runs and the last one's values are
            ' the ones used.
            If RdbASYM2 Then RozmeryPripadB_tpr1()
            If RdbASYM3 Then RozmeryPripadC_tpr1()

            ' Side-wall form: the wall is split into two rectangles whose widths b1 and b2 add up
            ' to the full wall. F1 and F2 are the factors to each part, built from AB = a/b and CB
            ' = c/b and divided by 2π (6.283185307178).
            F1 = (Math.Atan(1 / CB1) - (CB1 / Math.Sqrt(AB1 ^ 2 + CB1 ^ 2) * Math.Atan(1 / (Math.Sqrt(AB1 ^ 2 + CB1 ^ 2))))) / 6.283185307178
            F2 = (Math.Atan(1 / CB2) - (CB2 / Math.Sqrt(AB2 ^ 2 + CB2 ^ 2)) * Math.Atan(1 / Math.Sqrt(AB2 ^ 2 + CB2 ^ 2))) / 6.283185307178
            ' F3 and F4 are used only for the facing surface at step 5, so they are zeroed here to
            ' keep them out of the side-wall sum.
            F3 = 0
            F4 = 0
            ' At step 5 the facing surface is split into four rectangles, one per pairing of a1/a2
            ' with b1/b2: F1 (a1,b1), F2 (a2,b2), F3 (a2,b1), F4 (a1,b2). Each uses the
            ' parallel-rectangle form with sides scaled by c.
            If i = 5 Then
                F1 = ((B1C / Math.Sqrt(1 + B1C ^ 2)) * Math.Atan(A1C / Math.Sqrt(1 + B1C ^ 2)) _
                     + (A1C / Math.Sqrt(1 + A1C ^ 2)) * Math.Atan(B1C / Math.Sqrt(1 + A1C ^ 2))) / 6.283185307178

                F2 = ((B2C / Math.Sqrt(1 + B2C ^ 2)) * Math.Atan(A2C / Math.Sqrt(1 + B2C ^ 2)) _
                     + (A2C / Math.Sqrt(1 + A2C ^ 2)) * Math.Atan(B2C / Math.Sqrt(1 + A2C ^ 2))) / 6.283185307178

                F3 = ((B1C / Math.Sqrt(1 + B1C ^ 2)) * Math.Atan(A2C / Math.Sqrt(1 + B1C ^ 2)) _
                    + (A2C / Math.Sqrt(1 + A2C ^ 2)) * Math.Atan(B1C / Math.Sqrt(1 + A2C ^ 2))) / 6.283185307178

                F4 = ((B2C / Math.Sqrt(1 + B2C ^ 2)) * Math.Atan(A1C / Math.Sqrt(1 + B2C ^ 2)) _
                    + (A1C / Math.Sqrt(1 + A1C ^ 2)) * Math.Atan(B2C / Math.Sqrt(1 + A1C ^ 2))) / 6.283185307178
            End If

            ' All parts of one surface share Tsteny, so adding their factors before weighting
            ' gives the same result as weighting each part.
            F = F1 + F2 + F3 + F4
            ' Celsius plus 273.15 gives kelvin. Keeping each surface's term at its own index lets
            ' the sum after the loop add all five.
            TF4(i) = F * ((Tsteny) + 273.15) ^ 4
            ' The exit test comes after the body, so the steps run 1 to 5 and the loop leaves with
            ' i = 6.
            i = i + 1
        Loop Until i = 6 '5 stěn

        ' Fourth root of the weighted sum, converted back to Celsius. If the five factors add to 1
        ' and every Tsteny is 20, the result is 20. If they add to 0.5 with the same walls, it is
        ' 0.8409 × 293.15 − 273.15 ≈ −26.6.
        tpr1 = ((TF4(1) + TF4(2) + TF4(3) + TF4(4) + TF4(5)) ^ (1 / 4)) - 273.15


        ' tpr1 has already been taken from TF4, so the array can be reused. The counter must be
        ' reset because the dimension routines read it.
        i = 1
        Do
            'určení rozměrů pro výpočet parametrů druhé teploty
            If RdbASYM1 Then RozmeryPripadA_tpr2()
                    ' The _tpr2 routines keep the same side walls but take the part on the other
                    ' side of the point and the opposite facing surface.
                    If RdbASYM2 Then RozmeryPripadB_tpr2()
                    If RdbASYM3 Then RozmeryPripadC_tpr2()


                    F1 = (Math.Atan(1 / CB1) - (CB1 / Math.Sqrt(AB1 ^ 2 + CB1 ^ 2) * Math.Atan(1 / (Math.Sqrt(AB1 ^ 2 + CB1 ^ 2))))) / 6.283185307178
                    F2 = (Math.Atan(1 / CB2) - (CB2 / Math.Sqrt(AB2 ^ 2 + CB2 ^ 2)) * Math.Atan(1 / Math.Sqrt(AB2 ^ 2 + CB2 ^ 2))) / 6.283185307178
                    F3 = 0
                    F4 = 0
                    If i = 5 Then
                        F1 = ((B1C / Math.Sqrt(1 + B1C ^ 2)) * Math.Atan(A1C / Math.Sqrt(1 + B1C ^ 2)) _
                             + (A1C / Math.Sqrt(1 + A1C ^ 2)) * Math.Atan(B1C / Math.Sqrt(1 + A1C ^ 2))) / 6.283185307178

                        F2 = ((B2C / Math.Sqrt(1 + B2C ^ 2)) * Math.Atan(A2C / Math.Sqrt(1 + B2C ^ 2)) _
                             + (A2C / Math.Sqrt(1 + A2C ^ 2)) * Math.Atan(B2C / Math.Sqrt(1 + A2C ^ 2))) / 6.283185307178

                        F3 = ((B1C / Math.Sqrt(1 + B1C ^ 2)) * Math.Atan(A2C / Math.Sqrt(1 + B1C ^ 2)) _
                             + (A2C / Math.Sqrt(1 + A2C ^ 2)) * Math.Atan(B1C / Math.Sqrt(1 + A2C ^ 2))) / 6.283185307178

                        F4 = ((B2C / Math.Sqrt(1 + B2C ^ 2)) * Math.Atan(A1C / Math.Sqrt(1 + B2C ^ 2)) _
                             + (A1C / Math.Sqrt(1 + A1C ^ 2)) * Math.Atan(B2C / Math.Sqrt(1 + A1C ^ 2))) / 6.283185307178
                    End If

                    F = F1 + F2 + F3 + F4
                    TF4(i) = F * ((Tsteny) + 273.15) ^ 4

                    i = i + 1
                Loop Until i = 6 '5 stěn

        'finální rovnice
        tpr2 = ((TF4(1) + TF4(2) + TF4(3) + TF4(4) + TF4(5)) ^ (1 / 4)) - 273.15

        'diference
        Dtpr = Math.Abs(tpr2 - tpr1)

        '***Hodnocení Asymetrií***

        'rozmezí teplot do 14,18, nad 18,mezi 14,18 => vše podle Tabulky v únorové normě
        Call Hodnoceni_Asymetrie()

    End Sub

    ''' <summary>
    ''' Case A splits along H at Z. For tpr1, walls Ts1 to Ts4 use their part H − Z and are divided
    ''' at Y (steps 1, 2) or X (steps 3, 4). Step 5 uses Ts6 with c = H − Z.
    ''' </summary>
    Sub RozmeryPripadA_tpr1()

        ' Each branch sets only what its step needs. Every ratio divides by b1, b2 or c, so a
        ' point on a boundary, such as Y = 0 or Z = H, gives a zero divisor.
        If i = 1 Then
            'stanovení konstant pro výpočet parametru A,B,C
            a1 = H - Z
            b1 = Y
            b2 = L - Y
            c = X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts1
            ElseIf i = 2 Then
            a1 = H - Z
            b1 = Y
            b2 = L - Y
            c = B - X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts2
        ElseIf i = 3 Then
            a1 = H - Z
            b1 = X
            b2 = B - X
            c = Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts3
        ElseIf i = 4 Then
            a1 = H - Z
            b1 = X
            b2 = B - X
            c = L - Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts4
        ElseIf i = 5 Then
            a1 = B - X
            a2 = X
            b1 = Y
            b2 = L - Y
            c = H - Z

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts6
        End If

    End Sub
    ''' <summary>
    ''' For tpr2 the same four walls use their part Z, and step 5 uses Ts5 with c = Z.
    ''' </summary>
    Sub RozmeryPripadA_tpr2()

        If i = 1 Then
            'stanovení konstant pro výpočet parametru A,B,C
            a2 = Z
            b1 = Y
            b2 = L - Y
            c = X

            AB1 = a2 / b1
            AB2 = a2 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts1
        ElseIf i = 2 Then
            a2 = Z
            b1 = Y
            b2 = L - Y
            c = B - X

            AB1 = a2 / b1
            AB2 = a2 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts2
        ElseIf i = 3 Then
            a2 = Z
            b1 = X
            b2 = B - X
            c = Y

            AB1 = a2 / b1
            AB2 = a2 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts3
        ElseIf i = 4 Then
            a2 = Z
            b1 = X
            b2 = B - X
            c = L - Y

            AB1 = a2 / b1
            AB2 = a2 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts4
        ElseIf i = 5 Then
            a1 = B - X
            a2 = X
            b1 = Y
            b2 = L - Y
            c = Z

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts5
        End If

    End Sub


    ''' <summary>
    ''' Case B splits along B at X. Walls Ts3 and Ts4 are divided at Z, walls Ts6 and Ts5 at Y, and
    ''' the facing surface is Ts2 with c = B − X. TF4 is indexed by step, not wall number, so step 1
    ''' here holds the Ts3 term.
    ''' </summary>
    Sub RozmeryPripadB_tpr1()

        If i = 1 Then
            'stanovení konstant pro výpočet parametru A,B,C
            a1 = B - X
            b1 = Z
            b2 = H - Z
            c = Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts3
        ElseIf i = 2 Then
            a1 = B - X
            b1 = Z
            b2 = H - Z
            c = L - Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts4
        ElseIf i = 3 Then
            a1 = B - X
            b1 = Y
            b2 = L - Y
            c = H - Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts6
        ElseIf i = 4 Then
            a1 = B - X
            b1 = Y
            b2 = L - Y
            c = Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts5
        ElseIf i = 5 Then
            a1 = H - Z
            a2 = Z
            b1 = Y
            b2 = L - Y
            c = B - X

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts2
        End If

    End Sub
    ''' <summary>
    ''' For tpr2 the same four walls use part X, and the facing surface is Ts1 with c = X.
    ''' </summary>
    Sub RozmeryPripadB_tpr2()

        If i = 1 Then
            'stanovení konstant pro výpočet parametru A,B,C
            a1 = X
            b1 = Z
            b2 = H - Z
            c = Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts3
        ElseIf i = 2 Then
            a1 = X
            b1 = Z
            b2 = H - Z
            c = L - Y

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts4
        ElseIf i = 3 Then
            a1 = X
            b1 = Y
            b2 = L - Y
            c = H - Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts6
        ElseIf i = 4 Then
            a1 = X
            b1 = Y
            b2 = L - Y
            c = Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts5
        ElseIf i = 5 Then
            a1 = H - Z
            a2 = Z
            b1 = Y
            b2 = L - Y
            c = X

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts1
        End If

    End Sub


    ''' <summary>
    ''' Case C splits along L at Y. Walls Ts2 and Ts1 are divided at Z, walls Ts6 and Ts5 at X, all
    ''' over part Y. The facing surface is Ts3 with c = Y.
    ''' </summary>
    Sub RozmeryPripadC_tpr1()

        If i = 1 Then
            'určení konsstant pro výpočet parametru A,B,C
            a1 = Y
            b1 = Z
            b2 = H - Z
            c = B - X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts2
        ElseIf i = 2 Then
            a1 = Y
            b1 = Z
            b2 = H - Z
            c = X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts1
        ElseIf i = 3 Then
            a1 = Y
            b1 = X
            b2 = B - X
            c = H - Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts6
        ElseIf i = 4 Then
            a1 = Y
            b1 = X
            b2 = B - X
            c = Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts5
        ElseIf i = 5 Then
            a1 = H - Z
            a2 = Z
            b1 = X
            b2 = B - X
            c = Y

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts3
        End If

    End Sub
    ''' <summary>
    ''' For tpr2 the walls use part L − Y, and the facing surface is Ts4 with c = L − Y.
    ''' </summary>
    Sub RozmeryPripadC_tpr2()

        If i = 1 Then
            'určení konsstant pro výpočet parametru A,B,C
            a1 = L - Y
            b1 = Z
            b2 = H - Z
            c = B - X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts2
        ElseIf i = 2 Then
            a1 = L - Y
            b1 = Z
            b2 = H - Z
            c = X

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts1
        ElseIf i = 3 Then
            a1 = L - Y
            b1 = X
            b2 = B - X
            c = H - Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts6
        ElseIf i = 4 Then
            a1 = L - Y
            b1 = X
            b2 = B - X
            c = Z

            AB1 = a1 / b1
            AB2 = a1 / b2
            CB1 = c / b1
            CB2 = c / b2
            Tsteny = Ts5
        ElseIf i = 5 Then
            a1 = H - Z
            a2 = Z
            b1 = X
            b2 = B - X
            c = L - Y

            A1C = a1 / c
            A2C = a2 / c
            B1C = b1 / c
            B2C = b2 / c
            Tsteny = Ts4
        End If

    End Sub

    ''' <summary>
    ''' Grades Dtpr into "A,B", "C" or "XXX", with limits set by the block whose flag is set. Each
    ''' band's lower limit is inclusive, so Dtpr = 14 under RdbDefCHStrop gives "C". If several
    ''' flags are set, the last one wins. If none is set, KategorieDtpr keeps its earlier value.
    ''' </summary>
    Sub Hodnoceni_Asymetrie()

                If RdbDefCHStrop Then
                    If Dtpr < 14 Then KategorieDtpr = "A,B"
                    If Dtpr >= 14 And Dtpr < 18 Then KategorieDtpr = "C"
                    If Dtpr >= 18 Then KategorieDtpr = "XXX"
                End If

                ' Lower limits than the RdbDefCHStrop block: Dtpr = 12 gives "C" here but "A,B"
                ' there.
                If RdbDefCHStena Then
                    If Dtpr < 10 Then KategorieDtpr = "A,B"
                    If Dtpr >= 10 And Dtpr < 13 Then KategorieDtpr = "C"
                    If Dtpr >= 13 Then KategorieDtpr = "XXX"
                End If

                ' Narrowest bands of the four: anything from 7 up is "XXX".
                If RdbDefOTStrop Then
                    If Dtpr < 5 Then KategorieDtpr = "A,B"
                    If Dtpr >= 5 And Dtpr < 7 Then KategorieDtpr = "C"
                    If Dtpr >= 7 Then KategorieDtpr = "XXX"

                End If

                ' Widest bands of the four: Dtpr = 30 is still "C" here, while every other block
                ' marks it "XXX".
                If RdbDefOTStena Then
                    If Dtpr < 23 Then KategorieDtpr = "A,B"
                    If Dtpr >= 23 And Dtpr < 35 Then KategorieDtpr = "C"
                    If Dtpr >= 35 Then KategorieDtpr = "XXX"
                End If

    End Sub


End Module
