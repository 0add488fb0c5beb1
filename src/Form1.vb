''' <summary>
''' Reads six numeric fields, passes them to a new Wave to compute a stability coefficient, and
''' shows its KD to two decimals; the second button restores the input defaults.
''' </summary>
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

        ' An empty or non-numeric input, as right after reset, leaves KD blank.
        Stable.Text = ""
        If Not Double.TryParse(Period.Text, p) Then Exit Sub
        If Not Double.TryParse(Wheight.Text, H) Then Exit Sub
        If Not Double.TryParse(PermiC.Text, Permi) Then Exit Sub
        If Not Double.TryParse(Slope.Text, alfa) Then Exit Sub
        If Not Double.TryParse(Index.Text, S) Then Exit Sub
        If Not Double.TryParse(Number.Text, N) Then Exit Sub

        Dim w As New Wave

        ' Argument order differs from the form's field order: wave height comes before period, and
        ' the PermiC value is passed as K.
        w.StableCoeff(H, p, alfa, S, Permi, N)
        Stable.Text = w.KD.ToString("f2")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Period.Text = ""
        Wheight.Text = ""
        ' Reset seeds 0.6, 2 and 100, so only period, height and slope need entering.
        PermiC.Text = "0.6"
        Slope.Text = ""
        Index.Text = "2"
        Number.Text = "100"
        Stable.Text = ""
    End Sub
End Class
