Module _2_Vypoctove_funkce
    'Výpočet operativní teploty
    Public Sub OperativniTeplota()
        'Konstanta závislá na rychlosti proudění vzduchu
        If VEL < 1 Then A = 0.75
        ' Lower thresholds overwrite earlier ones, so the smallest matching bound wins; VEL 0.35
        ' gives A 0.6, and VEL 1 or more keeps the previous A.
        If VEL < 0.8 Then A = 0.7
        If VEL < 0.6 Then A = 0.65
        If VEL < 0.4 Then A = 0.6
        If VEL < 0.3 Then A = 0.53
        ' 0.20001 lets VEL 0.2 count as the lowest band; TA 22 and MRT 26 then give toper 24.
        If VEL < 0.20001 Then A = 0.5
        'Výpočet operativní teploty
        toper = TA * A + (1 - A) * MRT
    End Sub
    'Výpočet indexu PMV pro teplotní komfort
    Public Sub VypocetPMV()
        'Převod z °C na K
        TAA = TA + 273
        MRTA = MRT + 273
        'Rovnice 2: Tlak nasycených vodních par
        FNPS = Math.Exp(16.6536 - 4030.2 / (TA + 235))
        'Rovnice 3: Tlak vodních par
        PA = RH * 10 * FNPS
        'Rovnice 1: Tepelný odpor odevu
        Icl = 0.155 * CLO
        'Zadaný typ aktivity
        M = MET * 58.15
        'Tepelný výkon
        W = WME * 58.15
        MW = M - W
        'Faktor plochy oděvu
        If Icl <= 0.078 Then
            Fcl = 1 + 1.29 * Icl
        Else
            Fcl = 1.05 + 0.645 * Icl
        End If
        'Rovnice 5: Koeficient konvekce vzduchu vynucená konvekce
        HCF = 12.1 * Math.Sqrt(VEL)
        'Rovnice 10: Počáteční teplota pro třetí a následující iterace
        TCLA = TAA + (35.5 - TA) / (3.5 * (6.45 * Icl + 0.1))
        'Rovnice: Pomocné výrazy P
        P1 = Icl * Fcl
        P2 = P1 * 3.96
        P3 = P1 * 100
        P4 = P1 * TAA
        P5 = 308.7 - 0.028 * MW + P2 * (MRTA / 100) ^ 4
        'Počáteční teplota pro třetí a následující iterace
        XN = TCLA / 100
        XF = XN
        ' Fixed 1000 passes, no convergence test; averaging XF with XN damps oscillation. XN is
        ' kelvin divided by 100.
        For i = 1 To 1000
            XF = (XF + XN) / 2
            'Rovnice 5: Koeficient konvekce vzduchu volná konvekce
            HCN = 2.38 * (Math.Abs(100 * XF - TAA) ^ 0.25)
            'Rovnice 8: Koeficient přenosu tepla konvekcí
            If (HCF > HCN) Then
                HC = HCF
            Else
                HC = HCN
            End If
            'Rovnice 9: Další předpokládané iterace pro povrchovou teplotu oděvu
            XN = (P5 + P4 * HC - P2 * (XF ^ 4)) / (100 + P3 * HC)
        Next i
        TCL = (100 * XN - 273)
        'Rovnice 15: Tepelný tok pro difuzi potem
        HL1 = 0.00305 * (5733 - (6.99 * MW) - PA)
        'Rovnice 16: Tepelný tok za běžných podmínek prouděním
        If MW > 58.15 Then
            HL2 = 0.42 * (MW - 58.15)
        Else
            HL2 = 0
        End If
        'Rovnice 17: Tepelný tok pro potní výparu
        HL3 = 0.000017 * M * (5867 - PA)
        'Rovnice 19: Tepelný tok pro suchý dýchací vzduch
        HL4 = 0.0014 * M * (34 - TA)
        'Rovnice 20: Tepelný tok radiací
        HL5 = 3.96 * Fcl * ((XN ^ 4) - (MRTA / 100) ^ 4)
        'Rovnice 21: Tepelný tok konvekcí
        HL6 = Fcl * HC * (TCL - TA)
        'Rovnice 6: Koeficient tepelné vodivosti
        TS = 0.303 * Math.Exp(-0.036 * M) + 0.028
        'Rovnice 22: Index hodnocení teplotního komfortu
        PMV = TS * (MW - HL1 - HL2 - HL3 - HL4 - HL5 - HL6)
        'Rovnice 23: Index nespokojenosti
        PPD = 100 - 95 * Math.Exp(-0.03353 * (PMV ^ 4) - 0.2179 * (PMV ^ 2))
        'Rovnice 28: Výpočet index míry vzruchu
        If VEL >= 0.05 Then
            ' Below 0.05 the base VEL - 0.05 would be negative and the power undefined, so DR is
            ' set to 0 instead.
            DR = (34 - TA) * (VEL - 0.05) ^ 0.62 * (0.37 * VEL * Tu + 3.14)
        Else
            DR = 0
        End If
    End Sub
    'Slovní hodnocení PMV a stanovení výsledné kategorie
    Public Sub TepelnyPocit()
        ' Bounds are open: a PMV exactly on a half step or beyond 3.5 either way leaves the
        ' previous text in place.
        If PMV > -3.5 And PMV < -2.5 Then
            PMVslovne = "Zima"
        End If
        If PMV > -2.5 And PMV < -1.5 Then
            PMVslovne = "Chladno"
        End If
        If PMV > -1.5 And PMV < -0.5 Then
            PMVslovne = "Mírné chladno"
        End If
        If PMV > -0.5 And PMV < 0.5 Then
            PMVslovne = "Neutrální"
        End If
        If PMV > 0.5 And PMV < 1.5 Then
            PMVslovne = "Mírné teplo"
        End If
        If PMV > 1.5 And PMV < 2.5 Then
            PMVslovne = "Teplo"
        End If
        If PMV > 2.5 And PMV < 3.5 Then
            PMVslovne = "Horko"
        End If
        'Stanovení kategorie teplotního prostředí
        If PPD > 15 Then
            KategorieTP = "XXX"
        End If
        ' Thresholds overwrite downward, so the strictest met wins; PPD exactly 15 or DR exactly
        ' 30 keeps the previous category.
        If PPD < 15 Then
            KategorieTP = "C"
        End If
        If PPD < 10 Then
            KategorieTP = "B"
        End If
        If PPD < 6 Then
            KategorieTP = "A"
        End If
        'Stanovení kategorie draftu
        If DR > 30 Then
            KategorieDR = "XXX"
        End If
        If DR < 30 Then
            KategorieDR = "C"
        End If
        If DR < 20 Then
            KategorieDR = "B"
        End If
        If DR < 10 Then
            KategorieDR = "A"
        End If
    End Sub
End Module
