Imports Project6

Public Class Project6Tests
    ''' <summary>
    ''' Cast(Of String) throws on any item that is not a String, so these checks also require that
    ''' items are stored as text.
    ''' </summary>
    Private Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub AddPutsWholeNumbersInTheList()
        RunMain(Of frmMain)(
            Sub(form)
                ' Each Click types one answer into the input box; an empty result means no error
                ' box appeared.
                Assert.Empty(Click(form.btnDobavi, "5"))
                Click(form.btnDobavi, "-3")
                Click(form.btnDobavi, "12")
                Assert.Equal({"5", "-3", "12"}, Items(form.lstSpisak1))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddRejectsTextThatIsNoNumberAndIgnoresAnEmptyAnswer()
        RunMain(Of frmMain)(
            Sub(form)
                Assert.Equal({"ГРЕШКА!: Некоректни входни данни!"}, Click(form.btnDobavi, "abc"))
                ' The empty answer is typed into the input box but shows no error, and neither
                ' click adds anything to the list.
                Assert.Empty(Click(form.btnDobavi, ""))
                Assert.Empty(form.lstSpisak1.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadLeavesTheLastItemSelected()
        RunMain(Of frmMain)(
            Sub(form)
                form.lstSpisak1.Items.AddRange({"5", "-3", "12"})
                form.btnZaredi.PerformClick()
                ' With three items, the last index is 2.
                Assert.Equal(2, form.lstSpisak1.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub SortShowsTheNumbersFalling()
        RunMain(Of frmMain)(
            Sub(form)
                form.lstSpisak1.Items.AddRange({"5", "-3", "12"})
                form.btnSort.PerformClick()
                ' The order is by numeric value, because a descending text sort would give "5",
                ' "12", "-3".
                Assert.Equal({"12", "5", "-3"}, Items(form.lstSpisak2))
                form.lstSpisak1.Items.Clear()
                ' Sorting an empty list must still empty the second list, so the three sorted
                ' items from before are removed rather than kept.
                form.btnSort.PerformClick()
                Assert.Empty(form.lstSpisak2.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedItemOnly()
        RunMain(Of frmMain)(
            Sub(form)
                form.lstSpisak1.Items.AddRange({"5", "-3", "12"})
                ' With nothing selected, delete must leave all three items.
                form.btnIztrivane.PerformClick()
                Assert.Equal(3, form.lstSpisak1.Items.Count)
                form.lstSpisak1.SelectedIndex = 1
                form.btnIztrivane.PerformClick()
                Assert.Equal({"5", "12"}, Items(form.lstSpisak1))
            End Sub)
    End Sub
End Class
