' --------------------------------------------------------------------------------------------------------
' ClassWave
' Purpose: Class for wave computation
'---------------------------------------------------------------------------------------------------------

Public Class Wave
    Public d As Double ' Water depth (m)
    Public H As Double ' Wave height (m)
    Public T As Double ' Wave period (s)
    Public kd As Double
    Public L As Double
    Public k As Double
    Public C As Double
    Public Cg As Double
    Public Fmax As Double ' Maximum force (kN)
    Public FDmax As Double ' Maximum drag force (kN)
    Public FImax As Double ' Maximum inertia force (kN)
    Public FLmax As Double ' Maximum lift force (kN)

    ''' <summary>
    ''' Parameters H, T, d, kd and k hide the fields of the same names, so this method reads only
    ''' its arguments; kd and k should satisfy the dispersion relation, as Newton leaves them. The
    ''' results go to FDmax, FImax, Fmax and FLmax.
    ''' </summary>
    Public Sub NormalForce(ByVal H As Double, ByVal T As Double, ByVal d As Double, ByVal Zdiv As Double, ByVal Tdiv As Double, ByVal kd As Double, ByVal k As Double, ByVal Cd As Double, ByVal Cm As Double, ByVal dia As Double)
        Dim twoPi As Double = 2 * Math.PI
        Dim CL As Double, zeta As Double, Cosh As Double, time As Double, phidot As Double, Fdrag As Double, Finertia As Double, Zlift As Double, n As Double, No As Double
        Dim pi As Double = Math.PI
        Dim omega = twoPi / T, dt = T / Tdiv, dz = d / Zdiv, rho = 10.1 / 9.81
        Dim amp As Double = H / 2
        Dim Sinh2kd As Double = Math.Sinh(2 * kd)
        Dim Sinhkd As Double = Math.Sinh(kd)
        Dim Tanh As Double = Math.Tanh(kd)
        Dim dragFactor As Double = Sinh2kd / (2 * kd) + 1
        Dim KC As Double = H / 2 * omega * T / dia

        ' KC, the Keulegan–Carpenter number, reduces to πH/dia; H = 2 and dia = 1 give KC ≈ 6.28 and
        ' CL ≈ 1.78. At 20 or more, CL keeps its default of zero.
        If KC <= 3 Then
            CL = 0
        End If
        If KC > 3 And KC < 9 Then
            CL = 0.245 * KC + 0.245
        End If
        If KC >= 9 And KC < 20 Then
            CL = -0.155 * KC + 3.85
        End If
        '
        FLmax = 0
        Fmax = 0 : FDmax = 0 : FImax = 0
        ' This loop samples Tdiv + 1 instants from 0 to T inclusive; Tdiv = 4 gives 0, T/4, T/2,
        ' 3T/4 and T.
        For n = 1 To Tdiv + 1 Step 1
            time = (n - 1) * dt
            ' Drag
            Fdrag = rho * 9.81 / 2 * dia * Cd * amp * amp * kd * Math.Cos(omega * time) * Math.Abs(Math.Cos(omega * time)) * dragFactor / Sinh2kd
            ' inertia
            Finertia = -rho * 9.81 / 4 * dia * dia * Cm * pi * amp * Tanh * Math.Sin(omega * time)

            ' Magnitudes cover both flow directions: drag peaks where cos(ωt) = ±1, inertia where
            ' sin(ωt) = ±1.
            Fdrag = Math.Abs(Fdrag)
            Finertia = Math.Abs(Finertia)
            If Fdrag > FDmax Then FDmax = Fdrag
            If Finertia > FImax Then FImax = Finertia

            ' Fmax adds two peaks that fall a quarter period apart, so it is not the largest
            ' instantaneous sum.
            Fmax = FDmax + FImax
            Zlift = 0
            ' Midpoint rule over Zdiv slices from the surface to the bed: d = 10 and Zdiv = 5 give
            ' dz = 2 and zeta = -1, -3, -5, -7, -9.
            For No = 1 To Zdiv
                zeta = -(No - 0.5) * dz
                Cosh = Math.Cosh(k * (d + zeta))
                phidot = H / 2 * omega * Cosh / Sinhkd * Math.Sin(omega * time)
                ' CL is never negative and phidot is squared, so Zlift never drops below zero.
                Zlift = Zlift + (1 / 2) * CL * rho * dia * phidot * phidot * dz
            Next
            If Zlift > FLmax Then FLmax = Zlift
        Next
    End Sub
    Public Sub Newton(ByVal d As Double, ByVal T As Double)
        Dim twoPi As Double = 2 * Math.PI, g As Double = 9.8
        Dim kd1 As Double, kd0 As Double
        Dim A As Double, Err As Double, deepLimit As Integer, Eps As Double
        Dim Sinh As Double, Coth As Double
        Dim Sinh2kd As Double

        deepLimit = 100

        ' A is 2πd over the deep-water wavelength gT²/2π, so the dispersion relation reads kd =
        ' A·coth(kd).
        A = twoPi * d / (g * T * T / twoPi)
        ' Starting at 10 makes each loop run at least once; a loop stops once the relative change
        ' in kd is at most 1e-5.
        Err = 10
        Eps = 0.00001

        kd1 = 0
        ' Above deepLimit (100), coth(kd) equals 1 in double precision, so kd is taken as A without
        ' iterating.
        If A > deepLimit Then
            kd1 = A
        ElseIf A < 1 Then
            kd0 = Math.Sqrt(d)
            Do While Math.Abs(Err) > Eps
                Sinh = Math.Sinh(kd0)
                Coth = Math.Cosh(kd0) / Sinh
                ' Newton step for f(x) = x − A·coth(x), whose derivative is 1 + A(coth²x − 1).
                kd1 = kd0 - (kd0 - A * Coth) / (1 + A * ((Coth * Coth) - 1))
                Err = 1 - (kd1 / kd0)
                kd0 = kd1
            Loop
        Else
            kd0 = A
            Do While Math.Abs(Err) > Eps
                Sinh = Math.Sinh(kd0)
                Coth = Math.Cosh(kd0) / Sinh
                kd1 = kd0 - (kd0 - A * Coth) / (1 + A * ((Coth * Coth) - 1))
                Err = 1 - (kd1 / kd0)
                kd0 = kd1
            Loop
        End If

        kd = kd1
        L = twoPi * d / kd
        C = twoPi * d / T / kd
        Sinh2kd = Math.Sinh(2 * kd)
        ' The bracket runs from 2 in shallow water to 1 in deep water, so Cg lies between C and
        ' C/2.
        Cg = C / 2 * (1 + (2 * kd) / Sinh2kd)
        k = kd / d
    End Sub

End Class
