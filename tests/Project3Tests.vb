Imports Project3

Public Class Project3Tests
    ''' <summary>
    ''' Types x into the input box and clicks Calculate, then returns "title: message" for each
    ''' message box the click opened; an empty list means no box appeared.
    ''' </summary>
    Private Shared Function Calculate(ByVal form As frmMain, ByVal x As String) As List(Of String)
        form.txtX.Text = x
        Return Click(form.btnCalculate)
    End Function

    <Fact>
    Public Sub CalculatesEachPieceAndItsBounds()
        RunMain(Of frmMain)(
            Sub(form)
                Calculate(form, "7")
                Assert.Equal("Стойността на функцията F (x)" & vbNewLine & "за x = 7" & vbNewLine & "е 19", form.lblFx.Text)
                ' Each calculation replaces the whole label text, so for the later inputs only the
                ' last line with the result is checked.
                Calculate(form, "-6")
                Assert.EndsWith(vbNewLine & "е -16", form.lblFx.Text)
                Calculate(form, "5")
                Assert.EndsWith(vbNewLine & "е 0", form.lblFx.Text)
                Calculate(form, "-5")
                Assert.EndsWith(vbNewLine & "е 0", form.lblFx.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TextThatIsNoNumberShowsTheErrorBoxAndNoResult()
        RunMain(Of frmMain)(
            Sub(form)
                Calculate(form, "7")
                Assert.Equal({"ГРЕШКА:: Невалидни входни данни"}, Calculate(form, "abc"))
                ' The label still shows the result for 7, so invalid text leaves the earlier
                ' result in place rather than clearing it.
                Assert.EndsWith("за x = 7" & vbNewLine & "е 19", form.lblFx.Text)
            End Sub)
    End Sub
End Class
