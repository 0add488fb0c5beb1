Public Class Form1

    Private Sub Wheight_TextChanged(sender As Object, e As EventArgs) Handles Wheight.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim p As Double
        Dim H As Double
        Dim Permi As Double
        Dim alfa As Double
        Dim S As Double
        Dim N As Double

        ' Double.Parse throws on empty or non-numeric text, so clicking right after reset, which
        ' blanks three inputs, fails here.
        p = Double.Parse(Period.Text)
        H = Double.Parse(Wheight.Text)
        Permi = Double.Parse(PermiC.Text)
        alfa = Double.Parse(Slope.Text)
        S = Double.Parse(Index.Text)
        N = Double.Parse(Number.Text)

        Dim w As New Wave

        w.StabieCoeff(H, p, alfa, S, Permi, N)
        Stable.Text = w.KD.ToString("f2")
    End Sub

    ''' <summary>
    ''' Restores the same defaults the designer sets for PermiC, Index and Number.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Period.Text = ""
        Wheight.Text = ""
        PermiC.Text = "0.6"
        Slope.Text = ""
        Index.Text = "2"
        Number.Text = "100"
        Stable.Text = ""
    End Sub
End Class
