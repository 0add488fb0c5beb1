''' <summary>
''' Tests drive Form1 through its named controls: SetBox writes text into one and Press clicks a
''' named button. Button1 should fill Stable with a two-decimal result only for numeric inputs.
''' Button2 should blank the inputs and restore PermiC, Index and Number to 0.6, 2 and 100.
''' </summary>
Public Class Form1Tests

    Private Shared Sub SetBox(form As Form, name As String, text As String)
        form.Controls(name).Text = text
    End Sub

    Private Shared Sub Press(form As Form, name As String)
        DirectCast(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ComputeShowsKDWithTwoDecimals()
        Using form As New Form1
            ' The form must be shown, because PerformClick raises Click only on a button that is
            ' visible and can be selected.
            form.Show()
            SetBox(form, "Wheight", "2")
            SetBox(form, "Period", "8")
            SetBox(form, "Slope", "0.5")
            Press(form, "Button1")
            Assert.Equal("5.18", form.Controls("Stable").Text)
            SetBox(form, "Wheight", "x")
            Press(form, "Button1")
            Assert.Equal("", form.Controls("Stable").Text)
            ' Button2 blanks Wheight, Period and Slope, so the next Button1 press must leave
            ' Stable empty.
            Press(form, "Button2")
            Press(form, "Button1")
            Assert.Equal("", form.Controls("Stable").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetBlanksInputsAndRestoresDefaults()
        Using form As New Form1
            form.Show()
            SetBox(form, "Wheight", "2")
            SetBox(form, "Period", "8")
            SetBox(form, "PermiC", "0.8")
            SetBox(form, "Slope", "0.5")
            SetBox(form, "Index", "5")
            SetBox(form, "Number", "1000")
            SetBox(form, "Stable", "5.18")
            Press(form, "Button2")
            Assert.Equal({"", "", "0.6", "", "2", "100", ""},
                         {"Wheight", "Period", "PermiC", "Slope", "Index", "Number", "Stable"}.Select(Function(n) form.Controls(n).Text))
        End Using
    End Sub
End Class
