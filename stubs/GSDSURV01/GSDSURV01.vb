' Stand-in for the GSDSURV01 engine, which cannot be had. It reads input.txt beside its own exe,
' as Form1.Button1_Click writes it, and writes test_7b.OUT beside itself for the form to read.
' It computes the joint power of the two one-sided logrank tests asymptotically at the final
' analysis only, with exponential survival, uniform accrual and a bivariate normal of the two
' statistics with the correlation CORREL. COPLA and COMPSIT are echoed, not modelled, and the
' spending functions FUNC1/FUNC2 and the interim analysis times that end the line are not used:
' there are no group-sequential boundaries, no early stop and no copula, so the expected events
' equal the events at the final analysis.
Module Module1
    Function Phi(ByVal x As Double) As Double
        ' standard normal distribution function by Simpson's rule on the density from 0 to x
        Dim h As Double, s As Double, k As Integer
        If (x > 10.0) Then Return 1.0
        If (x < -10.0) Then Return 0.0
        h = x / 200
        s = Dens(0.0) + Dens(x)
        For k = 1 To 199
            s = s + IIf(k Mod 2 = 1, 4.0, 2.0) * Dens(k * h)
        Next
        Return 0.5 + s * h / 3
    End Function

    Function Dens(ByVal x As Double) As Double
        Return Math.Exp(-x * x / 2) / Math.Sqrt(2 * Math.PI)
    End Function

    Function PhiInv(ByVal p As Double) As Double
        Dim lo As Double = -10.0, hi As Double = 10.0, mid As Double
        While (hi - lo > 0.0000000001)
            mid = (lo + hi) / 2
            If (Phi(mid) < p) Then lo = mid Else hi = mid
        End While
        Return (lo + hi) / 2
    End Function

    ' P(X1 > a1 and X2 > a2) for standard normals with correlation r:
    ' the integral of Dens(x) * P(X2 > a2 | X1 = x) over x from a1 to 10
    Function BivUpper(ByVal a1 As Double, ByVal a2 As Double, ByVal r As Double) As Double
        Dim h As Double, s As Double, x As Double, k As Integer
        If (a1 >= 10.0) Then Return 0.0
        h = (10.0 - a1) / 2000
        For k = 0 To 2000
            x = a1 + k * h
            s = s + IIf(k = 0 Or k = 2000, 1.0, IIf(k Mod 2 = 1, 4.0, 2.0)) * Dens(x) * Phi((r * x - a2) / Math.Sqrt(1 - r * r))
        Next
        Return s * h / 3
    End Function

    ' chance of an event by T = TA + TF for hazard lam under uniform accrual over TA
    Function PEvent(ByVal lam As Double, ByVal TA As Double, ByVal TF As Double) As Double
        Return 1 - (Math.Exp(-lam * TF) - Math.Exp(-lam * (TA + TF))) / (lam * TA)
    End Function

    Sub Main()
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(dir, "input.txt"))
        Dim head() As String = lines(0).Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
        Dim v() As String = lines(2).Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
        Dim ITIME As Integer = Val(head(1)), POWER As Double = Val(head(2)), NSS As Integer = Val(head(3))
        Dim NREP As Integer = Val(v(0)), CORREL As Double = Val(v(8))
        Dim TA As Double = Val(v(12)), TF As Double = Val(v(13)), A1 As Double = Val(v(16))
        Dim DHR() As Double = {Val(v(6)), Val(v(7))}
        Dim SCA() As Double = {Val(v(14)), Val(v(15))}
        Dim c As Double = PhiInv(1 - Val(v(18)))
        Dim share(1) As Double, theta(1) As Double, events(1) As Double
        Dim k As Integer, N As Integer, lo As Integer, hi As Integer, jp As Double, ep As Double

        ' events per subject and drift per sqrt(events) for each endpoint
        For k = 0 To 1
            Dim lam As Double = -Math.Log(SCA(k)) / (TA + TF)
            share(k) = A1 * PEvent(lam, TA, TF) + (1 - A1) * PEvent(lam / DHR(k), TA, TF)
            theta(k) = Math.Log(DHR(k)) * Math.Sqrt(A1 * (1 - A1))
        Next

        If (ITIME = 2) Then
            ' smallest N whose joint power reaches POWER
            lo = 0
            hi = 1000000
            While (hi - lo > 1)
                N = (lo + hi) \ 2
                If (JointPower(N, share, theta, c, CORREL) >= POWER) Then hi = N Else lo = N
            End While
            N = hi
        Else
            N = NSS
        End If
        jp = JointPower(N, share, theta, c, CORREL)
        For k = 0 To 1
            events(k) = N * share(k)
        Next

        If (NREP > 0) Then
            Dim rnd As New Random(), hits As Integer, i As Integer, x As Double, y As Double
            For i = 1 To NREP
                x = Gauss(rnd)
                y = CORREL * x + Math.Sqrt(1 - CORREL * CORREL) * Gauss(rnd)
                If (x + theta(0) * Math.Sqrt(events(0)) > c And y + theta(1) * Math.Sqrt(events(1)) > c) Then hits = hits + 1
            Next
            ep = hits / NREP
        End If

        Dim outv As New List(Of String)(v.Take(21))
        outv.Add(N.ToString())
        outv.Add(Format(jp, "0.0000"))
        outv.Add(Format(events(0), "0.00"))
        outv.Add(Format(events(1), "0.00"))
        outv.Add(Format(events(0), "0.00"))
        outv.Add(Format(events(1), "0.00"))
        outv.Add(Format(ep, "0.0000"))
        IO.File.WriteAllText(IO.Path.Combine(dir, "test_7b.OUT"),
            "NREP,CMRKS,COPLA,WT,COMPSIT,NCEN,DHR1,DHR2,CORREL,DHR1H1,DHR2H1,CORRELx,TA,TF,SC1A,SC2A,A1,ANAL_TIME,TYPE1,TINTERVAL,POWER," &
            "N,JOINT_POWER,MAX_EVENTS1,MAX_EVENTS2,EXP_EVENTS1,EXP_EVENTS2,EMP_POWER" & vbCrLf & String.Join(",", outv) & vbCrLf)
    End Sub

    Function JointPower(ByVal N As Integer, share() As Double, theta() As Double, c As Double, r As Double) As Double
        Return BivUpper(c - theta(0) * Math.Sqrt(N * share(0)), c - theta(1) * Math.Sqrt(N * share(1)), r)
    End Function

    ' one standard normal draw (Box-Muller)
    Function Gauss(rnd As Random) As Double
        Return Math.Sqrt(-2 * Math.Log(1 - rnd.NextDouble())) * Math.Cos(2 * Math.PI * rnd.NextDouble())
    End Function
End Module
