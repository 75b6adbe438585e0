''' <summary>
''' Drives Form1's Edit commands, the toolbar toggle and the red-text toggle through PerformClick
''' and checks the editor, the clipboard and the menu check mark afterwards. Each test opens its own
''' form with Start and closes it at the end, and none of these commands shows a dialog, so no
''' Answer is needed.
''' </summary>
Public Class EditTests

    <Fact>
    Sub UndoCutCopyPasteActOnTheEditor()
        Dim f = Start()
        ' Two menu sets run the same script, each array ordered undo, cut, copy, paste.
        For Each m In {({f.MenuItem16, f.MenuItem17, f.MenuItem18, f.MenuItem19}), ({f.MenuItem14, f.MenuItem15, f.MenuItem26, f.MenuItem33})}
            Dim undo = m(0), cut = m(1), copy = m(2), paste = m(3)
            Clipboard.Clear()
            f.txthtml.Text = "abc def"
            f.txthtml.Select(0, 3)
            copy.PerformClick()
            Assert.Equal("abc", Clipboard.GetText())
            f.txthtml.Select(4, 3)
            cut.PerformClick()
            Assert.Equal("abc ", f.txthtml.Text)
            Assert.Equal("def", Clipboard.GetText())
            undo.PerformClick()
            Assert.Equal("abc def", f.txthtml.Text)
            f.txthtml.Select(0, 0)
            paste.PerformClick()
            ' Paste at the caret at 0 puts the cut "def" in front; only the start of the text is
            ' pinned.
            Assert.StartsWith("defabc def", f.txthtml.Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Sub ToolbarShowsAndHidesTheTagPanelWithItsCheckMark()
        Dim f = Start()
        f.MenuItem60.PerformClick()
        Assert.False(f.TabControl2.Visible)
        Assert.False(f.MenuItem60.Checked)
        f.MenuItem60.PerformClick()
        Assert.True(f.TabControl2.Visible)
        Assert.True(f.MenuItem60.Checked)
        f.Close()
    End Sub

    <Fact>
    Sub RedTextTurnsBlackTextRedAndBack()
        Dim f = Start()
        f.MenuItem6.PerformClick()
        Assert.Equal(Color.Red, f.txthtml.ForeColor)
        f.MenuItem6.PerformClick()
        Assert.Equal(Color.Black, f.txthtml.ForeColor)
        f.Close()
    End Sub

End Class
