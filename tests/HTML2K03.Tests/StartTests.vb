''' <summary>
''' Checks the state Start leaves behind: the starting template in the editor, today's date and the
''' title in the status bar, fmainform pointing at the new form, and the unsaved note after any
''' edit.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartShowsTheStartTextTheDateAndMarksEditsUnsaved()
        Dim f = Start()
        Assert.StartsWith("<html>", f.txthtml.Text)
        Assert.Equal(DateTime.Today.ToLongDateString, f.StatusBarPanel1.Text)
        Assert.Equal("HTML PAGE MAKER", f.StatusBarPanel2.Text)
        Assert.Equal("", f.StatusBarPanel3.Text)
        Assert.Same(f, fmainform)
        f.txthtml.AppendText("x")
        Assert.Equal("Current work is not saved", f.StatusBarPanel3.Text)
        f.Close()
    End Sub

End Class
