Public Class WaveTests

    ' A = ω²d/g is below 1 for d = 10, T = 8, between 1 and 100 for d = 10, T = 2 and above 100 for
    ' d = 100, T = 1; in each range kd must satisfy the dispersion relation kd·tanh(kd) = A.
    <Theory>
    <InlineData(10.0, 8.0)>
    <InlineData(10.0, 2.0)>
    <InlineData(100.0, 1.0)>
    Public Sub NewtonSolvesTheDispersionRelationInEveryRangeOfA(d As Double, T As Double)
        Dim wave As New Morison.Wave
        wave.Newton(d, T)
        Dim A = (2 * Math.PI / T) ^ 2 * d / 9.8
        Assert.InRange(wave.kd * Math.Tanh(wave.kd) / A, 0.9999, 1.0001)
        Assert.Equal(9.8 * T * T / (2 * Math.PI) * Math.Tanh(wave.kd), wave.L, 3)
    End Sub

    ' With H = 2, KC = πH/D is 2.09 for D = 3, 6.28 for D = 1, 12.57 for D = 0.5 and 25.13 for
    ' D = 0.25. The maximum lift, at sin(ωt) = 1, is CL·½·ρ·D·(aω/sinh(kd))²·(d/2 + sinh(2kd)/(4k)).
    <Theory>
    <InlineData(3.0, 0.0)>
    <InlineData(1.0, 0.245 * Math.PI * 2 + 0.245)>
    <InlineData(0.5, -0.155 * Math.PI * 4 + 3.85)>
    <InlineData(0.25, 0.0)>
    Public Sub LiftCoefficientFollowsTheRangesOfKC(dia As Double, CL As Double)
        Dim wave As New Morison.Wave
        wave.Newton(10, 8)
        wave.NormalForce(2, 8, 10, 200, 24, wave.kd, wave.k, 1, 2, dia)
        Dim velocity = 2 * Math.PI / 8 / Math.Sinh(wave.kd)
        Dim expected = CL / 2 * 10.1 / 9.81 * dia * velocity ^ 2 * (5 + Math.Sinh(2 * wave.kd) / (4 * wave.k))
        Assert.InRange(wave.FLmax, expected * 0.999 - 0.000001, expected * 1.001 + 0.000001)
    End Sub

End Class
