''' <summary>The "R Engines" dialog as the program fills and shows it, with two engines listed.</summary>
Public Class frmREnginesTests
    Private Shared Function OpenWithPick(picked As Integer) As frmREngines
        Dim form As New frmREngines()
        form.KryptonListBox1.Items.AddRange({"R 4.3", "R 4.4"})
        form.Show()
        ' The pick goes through the inner ListBox, because the wrapper's SelectedIndex is
        ' read-only; -1 clears the selection.
        form.KryptonListBox1.ListBox.SelectedIndex = picked
        Return form
    End Function

    Private Shared Sub Press(form As frmREngines, text As String)
        ' Single throws unless exactly one Button beside the list box has this text, so a renamed
        ' or duplicated caption fails here.
        form.KryptonListBox1.Parent.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
    End Sub

    <Fact>
    Public Sub OkGivesThePlaceOfThePickedEngineAndCloses()
        Dim form = OpenWithPick(1)
        Press(form, "Ok")
        ' Index 1 gives 2, because the place counts from one and 0 is left for no engine.
        Assert.Equal(2, form.selectedREngine)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub DoubleClickGivesThePlaceOfThePickedEngineAndCloses()
        Dim form = OpenWithPick(0)
        ' OnDoubleClick is protected, so reflection calls it on the inner ListBox to raise
        ' DoubleClick.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.KryptonListBox1.ListBox, {EventArgs.Empty})
        Assert.Equal(1, form.selectedREngine)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub CancelOrTitleBarCloseGivesZeroEvenWithAnEnginePicked()
        Dim cancelled = OpenWithPick(1)
        Press(cancelled, "Cancel")
        Assert.Equal(0, cancelled.selectedREngine)
        Assert.False(cancelled.Visible)

        Dim closed = OpenWithPick(1)
        ' Close stands in for the title-bar close, with the second engine still picked.
        closed.Close()
        Assert.Equal(0, closed.selectedREngine)
    End Sub

    <Fact>
    Public Sub OkWithNothingPickedGivesZero()
        Dim form = OpenWithPick(-1)
        Press(form, "Ok")
        Assert.Equal(0, form.selectedREngine)
    End Sub
End Class
