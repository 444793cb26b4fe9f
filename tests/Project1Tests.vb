Imports System.Drawing
Imports Project1

Public Class Project1Tests
    <Fact>
    Public Sub BluePaintsTheFormAndTheGreetingShowsThrough()
        RunMain(Of Form1)(
            Sub(form)
                form.btnBlu.PerformClick()
                Assert.Equal(Color.Blue, form.BackColor)
                ' A transparent label background lets the form's blue show behind the greeting.
                Assert.Equal(Color.Transparent, form.Label1.BackColor)
                ' PreferredHeight is the height the label needs for its text, so a shorter label
                ' would cut the greeting off.
                Assert.True(form.Label1.Height >= form.Label1.PreferredHeight, "the greeting is too low to be drawn")
            End Sub)
    End Sub

    <Fact>
    Public Sub RedPaintsTheForm()
        RunMain(Of Form1)(
            Sub(form)
                form.btnRed.PerformClick()
                Assert.Equal(Color.Red, form.BackColor)
            End Sub)
    End Sub
End Class
