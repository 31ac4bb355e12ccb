''' <summary>
''' Holds global state shared by the calculation routines and the chart: inputs such as TA, MRT,
''' VEL, RH, MET and CLO, intermediate results, and PMV, PPD and DR with their rating strings.
''' </summary>
Module _1_Deklarace
    'FrmVypocet
    Public n, i As Integer
    'Teplota vzduchu
    Public A, TA, MRT, VEL, RH, Tu, MET, CLO, WME, PA, FNPS, M, Icl, Fcl, W, MW, HC, HCF, HCN, TAA, MRTA, TCLA, TCL As Single
    Public P1, P2, P3, P4, P5, XN, XF, EPS As Single
    Public TS, HL1, HL2, HL3, HL4, HL5, HL6, toper As Single
    Public PMV, PPD, DR As Single
    Public PMVslovne, KategorieTP, KategorieDR, KategorieDtpr As String
    Public Const PI As Double = 3.141592653589
    Public Grafx As Single
    Public G As Graphics
    ''' <summary>
    ''' Late-bound drawing target; Graf calls its CreateGraphics and BackColor, so it must hold a
    ''' control before Graf runs.
    ''' </summary>
    Public Gr As Object
    'FrmStanMRT
    Public RdbMRT1, RdbMRT2, RdbMRT3 As Boolean
    Public L, B, H, X, Y, Z, Ts1, Ts2, Ts3, Ts4, Ts5, Ts6, Tsteny, a1, a2, b1, b2, vzd, F1, F2, F3, F4, F, MRTcalc As Single
    'FrmAsymetrie
    Public RdbASYM1, RdbASYM2, RdbASYM3, RdbDefCHStrop, RdbDefOTStrop, RdbDefCHStena, RdbDefOTStena As Boolean
    Public c, A1C, A2C, B1C, B2C, AB1, AB2, CB1, CB2, tpr1, tpr2, Dtpr, Icelk As Single
    Public TF4(6) As Object
    Public CB(40) As Boolean
End Module
