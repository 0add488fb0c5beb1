''' <summary>
''' Computes two coefficient formulas from the same inputs and keeps the larger in KD.
''' </summary>
Public Class Wave
    Public KD As Double

    Sub StableCoeff(ByVal H As Double, ByVal T As Double, ByVal alfa As Double, ByVal S As Double, ByVal K As Double, ByVal N As Double)
        Dim KD1, KD2 As Double
        Dim SurfaceI As Double

        ' Slope divided by the square root of steepness 2πH/(gT²), with g = 9.81.
        SurfaceI = alfa / Math.Sqrt(2 * Math.PI * H / 9.81 / T / T)

        '日本公式
        KD1 = 238.3 * K ^ 0.54 * (S / Math.Sqrt(N)) ^ 0.6 * SurfaceI ^ -1.5 * alfa
        '台灣公式
        KD2 = K ^ -0.39 * (S / Math.Sqrt(N)) ^ 0.6 / (1 / alfa) ^ 1.5 * SurfaceI ^ (3 * K)

        KD = KD1
        If KD2 > KD1 Then
            KD = KD2
        End If
    End Sub
End Class
