' Stand-in for the calculation program Raschet.exe, which these sources do not hold.
' It reads the input file that SaveFileProc writes (its first argument) and writes into c:\ the
' result files that Rez2.vb and Rez3.vb read, computed for one phase per metre of the busduct
' with a plain model: skin effect in the tubular bus, enclosure currents by the connection
' scheme, and the heat balance of bus and enclosure.
Module Raschet

    Const Mu0 As Double = 4 * Math.PI * 0.0000001
    Const Sigma As Double = 0.0000000567

    Dim Ish(45) As String
    Dim Tok, D1, D2, Eps1, Eps2, Eps12, H1, H2 As Double
    Dim P1(3), P2(3) As Double

    Sub Main(ByVal args() As String)
        Dim fnum As Short, i, k, u As Integer
        fnum = FreeFile()
        FileOpen(fnum, args(0), OpenMode.Input)
        For i = 1 To 45
            Ish(i) = LineInput(fnum)
        Next
        FileClose(fnum)

        Dim w, a, b1, b2, Tsh, Tek, L, Xd, Rz As Double, VidShemi, is6 As Integer
        Tok = Val(Ish(6)) : w = 2 * Math.PI * Val(Ish(7)) : a = Val(Ish(8)) / 1000
        D1 = Val(Ish(10)) / 1000 : b1 = Val(Ish(11)) / 1000 : Tsh = Val(Ish(12))
        is6 = Val(Ish(13)) + 1
        D2 = Val(Ish(14)) / 1000 : b2 = Val(Ish(15)) / 1000 : Tek = Val(Ish(16))
        L = Val(Ish(17)) : Xd = Val(Ish(18)) : Rz = Val(Ish(20))
        Eps1 = Val(Ish(36)) : Eps2 = Val(Ish(37)) : H1 = Val(Ish(38)) : H2 = Val(Ish(39))
        VidShemi = Val(Ish(44))
        Eps12 = 1 / (1 / Eps1 + (D1 / D2) * (1 / Eps2 - 1))

        ' Сопротивления шины и экрана
        Dim ro1, al1, ro2, al2, R20, RT, Kd, Rac, R2, xs, delta As Double
        If Val(Ish(9)) = 0 Then ro1 = 0.000000029 : al1 = 0.004 Else ro1 = 0.0000000175 : al1 = 0.0043
        If Val(Ish(19)) = 0 Then ro2 = 0.000000029 : al2 = 0.004 Else ro2 = 0.0000000175 : al2 = 0.0043
        R20 = ro1 / (Math.PI * b1 * (D1 - b1))
        RT = R20 * (1 + al1 * (Tsh - 20))
        delta = Math.Sqrt(2 * ro1 * (1 + al1 * (Tsh - 20)) / (w * Mu0))
        xs = b1 / delta
        Kd = xs * (Math.Sinh(2 * xs) + Math.Sin(2 * xs)) / (Math.Cosh(2 * xs) - Math.Cos(2 * xs))
        Rac = RT * Kd
        R2 = ro2 * (1 + al2 * (Tek - 20)) / (Math.PI * b2 * (D2 - b2))

        ' Индуктивные сопротивления, токи экранов, потери и падения напряжения по фазам
        Dim d, X(3), Xm(3), I2(3), U1(3), U2(3), Udr(3) As Double
        For k = 1 To 3
            d = a
            If Val(Ish(21)) = 0 And k <> 2 Then d = a * Math.Sqrt(2)
            X(k) = w * Mu0 / (2 * Math.PI) * Math.Log(d / (D1 / 2))
            Xm(k) = w * Mu0 / (2 * Math.PI) * Math.Log(d / (D2 / 2))
            Select Case VidShemi
                Case 1 : I2(k) = Tok * Xm(k) / Math.Sqrt(R2 ^ 2 + Xm(k) ^ 2)
                Case 2 : I2(k) = Tok * Xm(k) / Math.Sqrt(R2 ^ 2 + (Xm(k) + Xd / L) ^ 2)
                Case 3 : I2(k) = Tok * Xm(k) / Math.Sqrt((R2 + Rz / L) ^ 2 + (Xm(k) + Xd / L) ^ 2)
                Case Else : I2(k) = 0
            End Select
            P1(k) = Tok ^ 2 * Rac : P2(k) = I2(k) ^ 2 * R2
            U1(k) = Tok * Math.Sqrt(Rac ^ 2 + X(k) ^ 2) : U2(k) = I2(k) * R2
            If VidShemi = 2 Or VidShemi = 3 Then Udr(k) = I2(k) * Xd / L
        Next
        Dim Iz, Uz As Double
        Iz = Math.Max(I2(1), Math.Max(I2(2), I2(3))) - Math.Min(I2(1), Math.Min(I2(2), I2(3)))
        If VidShemi = 3 Then Uz = Iz * Rz / L

        ' Нагрев: u = 1 наружная установка, u = 2 внутренняя
        Dim Ta(2), T1(2, 3), T2(2, 3), Tdop(2), maxT1, maxT2 As Double, ku, kk As Integer
        Ta(1) = Val(Ish(33)) : Ta(2) = Val(Ish(32))
        maxT1 = -1.0E+300 : maxT2 = -1.0E+300
        For u = 1 To 2
            For k = 1 To 3
                Nagrev(u = 1, Ta(u), k, 1, T1(u, k), T2(u, k))
                If (is6 = 1 Or is6 = 4 - u) Then
                    If T1(u, k) > maxT1 Then maxT1 = T1(u, k) : ku = u : kk = k
                    maxT2 = Math.Max(maxT2, T2(u, k))
                End If
            Next
            Tdop(u) = DopTok(u = 1, Ta(u))
        Next

        ZapisFile("tok.txt", Tdop(2), Tdop(1))
        ZapisFile("poteri.txt", P1(1), P1(2), P1(3), P2(1), P2(2), P2(3), P1(1) + P1(2) + P1(3), P2(1) + P2(2) + P2(3), _
                  P1(1) + P1(2) + P1(3) + P2(1) + P2(2) + P2(3), (P1(1) + P1(2) + P1(3) + P2(1) + P2(2) + P2(3)) / 3)
        ZapisFile("vj0d.txt", Tok, Tok, Tok, I2(1), I2(2), I2(3))
        ZapisFile("su.txt", U1(1), U1(2), U1(3), U2(1), U2(2), U2(3))
        Dim K1, K2, Ka As Double
        K1 = T1(ku, kk) + 273.15 : K2 = T2(ku, kk) + 273.15 : Ka = Ta(ku) + 273.15
        ZapisFile("temp.txt", H1 * Math.PI * D1 * (T1(ku, kk) - T2(ku, kk)), Eps12 * Sigma * Math.PI * D1 * (K1 ^ 4 - K2 ^ 4), _
                  H2 * Math.PI * D2 * (T2(ku, kk) - Ta(ku)), Eps2 * Sigma * Math.PI * D2 * (K2 ^ 4 - Ka ^ 4), Solnce(ku = 1), P1(kk), P2(kk))
        ZapisFile("temp2.txt", T1(1, 1), T1(1, 2), T1(1, 3), T2(1, 1), T2(1, 2), T2(1, 3), _
                  T1(2, 1), T1(2, 2), T1(2, 3), T2(2, 1), T2(2, 2), T2(2, 3), maxT1, maxT2, Ta(2), Ta(1))
        ZapisFile("pch4.txt", R20, RT, Rac, Kd)
        ZapisFile("dudr.txt", Udr(1), Udr(2), Udr(3), U2(1), U2(2), U2(3))
        ZapisFile("mkmkf.txt", 3, 0)
        ZapisFile("duzem.txt", Uz)
        ZapisFile("dtzem.txt", Iz)
        ZapisFile("rxvh.txt", Rac, Rac, Rac, R2, R2, R2, X(1), X(2), X(3), Xm(1), Xm(2), Xm(3), X(2), VidShemi)
    End Sub

    ''' <summary>
    ''' Temperatures of bus and enclosure of phase k with the losses multiplied by s.
    ''' </summary>
    Sub Nagrev(ByVal Naruzh As Boolean, ByVal Ta As Double, ByVal k As Integer, ByVal s As Double, ByRef T1 As Double, ByRef T2 As Double)
        T2 = Balans((P1(k) + P2(k)) * s + Solnce(Naruzh), H2, D2, Eps2, Ta)
        T1 = Balans(P1(k) * s, H1, D1, Eps12, T2)
    End Sub

    ''' <summary>
    ''' Heat from solar radiation on the enclosure, outdoors only.
    ''' </summary>
    Function Solnce(ByVal Naruzh As Boolean) As Double
        If Naruzh Then Return Val(Ish(34)) * Val(Ish(35)) * D2
        Return 0
    End Function

    ''' <summary>
    ''' Solves P = h·πD·(T − To) + ε·σ·πD·(K⁴ − Ko⁴) for T by bisection.
    ''' </summary>
    Function Balans(ByVal P As Double, ByVal h As Double, ByVal D As Double, ByVal eps As Double, ByVal To0 As Double) As Double
        Dim lo, hi, T As Double, i As Integer
        lo = To0 : hi = To0 + 10000
        For i = 1 To 100
            T = (lo + hi) / 2
            If h * Math.PI * D * (T - To0) + eps * Sigma * Math.PI * D * ((T + 273.15) ^ 4 - (To0 + 273.15) ^ 4) > P Then hi = T Else lo = T
        Next
        Balans = (lo + hi) / 2
    End Function

    ''' <summary>
    ''' The largest current, from Text33 in steps of Text34, at which every phase stays within the
    ''' permissible temperatures of bus (Text22) and enclosure (Text24); 0 when the first exceeds them.
    ''' </summary>
    Function DopTok(ByVal Naruzh As Boolean, ByVal Ta As Double) As Double
        Dim Ik, T1, T2 As Double, k As Integer
        DopTok = 0
        Ik = Val(Ish(42))
        Do While Ik <= 1000000
            For k = 1 To 3
                Nagrev(Naruzh, Ta, k, (Ik / Tok) ^ 2, T1, T2)
                If T1 > Val(Ish(40)) Or T2 > Val(Ish(41)) Then Exit Do
            Next
            DopTok = Ik
            Ik = Ik + Val(Ish(43))
        Loop
    End Function

    Sub ZapisFile(ByVal Name As String, ByVal ParamArray Znach() As Object)
        Dim fnum As Short, z As Object
        fnum = FreeFile()
        FileOpen(fnum, "c:\" & Name, OpenMode.Output)
        For Each z In Znach
            PrintLine(fnum, CDbl(z).ToString("G6", Globalization.CultureInfo.InvariantCulture))
        Next
        FileClose(fnum)
    End Sub

End Module
