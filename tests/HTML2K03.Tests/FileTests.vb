Imports System.IO

Public Class FileTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty folder under the
    ''' temp path; nothing here removes it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "html2k03-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    <Fact>
    Sub NewTakesTheTemplate()
        Dim f = Start()
        f.txthtml.Text = "old"
        ' New replaces the editor text with RichTextBox1's text, which starts with the html tag.
        f.MenuItem11.PerformClick()
        Assert.Equal(f.RichTextBox1.Text, f.txthtml.Text)
        Assert.StartsWith("<html>", f.txthtml.Text)
        f.Close()
    End Sub

    <Fact>
    Sub OpenLoadsTheChosenFileAndCancelLeavesTheEditor()
        Dim f = Start()
        ' The toolbar button and both menu items run the same script; Answer is armed before Press
        ' because the file dialog is modal and Press returns only after it closes.
        For Each place As Object In {f.Button3, f.MenuItem8, f.MenuItem124}
            Dim file = Path.Combine(folder, Guid.NewGuid().ToString("N") & ".html")
            IO.File.WriteAllText(file, "<p>" & file & "</p>")
            Dim r = Answer("Open", file)
            Press(place)
            Assert.True(r.Shown)
            Assert.Equal("<p>" & file & "</p>", f.txthtml.Text)
            ' Cancel must still show the dialog, yet leave the previously loaded text in place.
            r = Answer("Cancel")
            Press(place)
            Assert.True(r.Shown)
            Assert.Equal("<p>" & file & "</p>", f.txthtml.Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Sub SaveWritesTheEditorAndCancelWritesNothing()
        Dim f = Start()
        ' An empty old.html in sfd1's start folder lets the Cancel round prove that the dialog
        ' listed that folder.
        IO.File.WriteAllText(Path.Combine(folder, "old.html"), "")
        f.sfd1.InitialDirectory = folder
        For Each place As Object In {f.Button4, f.MenuItem9, f.MenuItem125}
            Dim file = Path.Combine(folder, Guid.NewGuid().ToString("N") & ".html")
            f.txthtml.Text = "<p>" & file & "</p>"
            ' The name is typed but Cancel is pressed, so no file may appear.
            Dim r = Answer("Cancel", file)
            Press(place)
            Assert.Contains("old.html", r.Listed)
            Assert.False(IO.File.Exists(file))
            r = Answer("Save", file)
            Press(place)
            Assert.True(r.Shown)
            Assert.Equal("<p>" & file & "</p>", IO.File.ReadAllText(file))
        Next
        f.Close()
    End Sub

    <Fact>
    Sub ClearEmptiesTheEditorOnYesOnly()
        Dim f = Start()
        ' No keeps the starting template; the title identifies the confirmation box.
        Dim r = Answer("No")
        f.MenuItem12.PerformClick()
        Assert.Equal("Clear Editor Window", r.Title)
        Assert.StartsWith("<html>", f.txthtml.Text)
        r = Answer("Yes")
        f.MenuItem12.PerformClick()
        Assert.True(r.Shown)
        Assert.Equal("", f.txthtml.Text)
        f.Close()
    End Sub

    <Fact>
    Sub PrintCopiesTheWholeTextToTheClipboard()
        Dim f = Start()
        For Each menu In {f.MenuItem29, f.MenuItem127}
            Clipboard.Clear()
            f.txthtml.Text = "<b>" & menu.Text & "</b>"
            ' With one character selected, the clipboard must still receive the whole text, not
            ' the selection.
            f.txthtml.Select(1, 1)
            Dim r = Answer("OK")
            menu.PerformClick()
            Assert.Equal("All text has been copied to clipboard to be pasted into your word processor", r.Message)
            Assert.Equal(f.txthtml.Text, Clipboard.GetText())
        Next
        f.Close()
    End Sub

    <Fact>
    Sub PrintButtonWritesTheTextFileBeforeTheHandOff()
        Dim f = Start()
        ' Path.Combine keeps StartupPath only when the second path is not rooted, as a
        ' drive-letter path is not on a Unix-like file system; the test expects the file there.
        Dim file = Path.Combine(Application.StartupPath, "C:\Program Files\Html.example\Beginners HTML\MyHtmlFile.txt")
        f.txthtml.Text = "<p>print me</p>"
        ' The hand-off to the print verb has no handler under Mono and throws; the file is written first.
        Assert.ThrowsAny(Of Exception)(Sub() f.Button21.PerformClick())
        ' ThrowsAny passes on any exception, so this read is what proves the text reached the
        ' file.
        Assert.Equal("<p>print me</p>", IO.File.ReadAllText(file))
        IO.File.Delete(file)
        f.Close()
    End Sub

    <Fact>
    Sub AboutOpensForm2AndOkClosesIt()
        Dim f = Start()
        Dim r = Answer("OK")
        f.MenuItem13.PerformClick()
        Assert.Equal("Beginners HTML", r.Title)
        ' Answer clicks the About window's OK, so no Form2 may be left open.
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(o) TypeOf o Is Form2))
        f.Close()
    End Sub

    <Fact>
    Sub CloseClosesTheWindow()
        ' Closing disposes the form, so each place needs a fresh one; the lambdas read the control
        ' from each new form.
        Dim places As New List(Of Func(Of Form1, Object)) From {Function(f) f.Button5, Function(f) f.MenuItem10, Function(f) f.MenuItem128}
        For Each place In places
            Dim f = Start()
            Press(place(f))
            Assert.True(f.IsDisposed)
        Next
    End Sub

End Class
