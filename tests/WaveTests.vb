Public Class WaveTests

    ' H=2, T=8: the Japanese formula (5.18) beats the Taiwanese one (1.59);
    ' H=1, T=16: the Taiwanese formula (10.36) beats the Japanese one (1.09).
    <Theory>
    <InlineData(2, 8, 5.18)>
    <InlineData(1, 16, 10.36)>
    Public Sub KDKeepsTheLargerFormula(H As Double, T As Double, expected As Double)
        Dim w As New Wave
        w.StableCoeff(H, T, 0.5, 2, 0.6, 100)
        Assert.Equal(expected, w.KD, 2)
    End Sub
End Class
