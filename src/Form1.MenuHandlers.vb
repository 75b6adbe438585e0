' Handles the menu items and buttons of the HTML editing form, all working on the shared editor
' control txthtml. Most handlers insert a fixed HTML snippet by replacing the current selection
' with itself plus the snippet, so selected text is kept and the snippet lands right after it,
' then return focus to the editor. Many first set SelectionColor so the snippet shows in a
' category colour, then set it back to Black for whatever is typed next. The rest pass undo and
' clipboard commands to txthtml, open new Form3 windows, build image references from a file picked
' in ofd1, toggle TabControl2 and flag unsaved edits in StatusBarPanel3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts an empty table cell. With "abc" selected, the selection becomes
    ''' "abc&lt;td&gt;&lt;/td&gt;". With nothing selected, SelectedText is empty, so the snippet
    ''' goes in at the caret. The snippet is never wrapped around the selection.
    ''' </summary>
    Private Sub MenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem51.Click
        ' Setting the colour before the replacement makes the inserted snippet appear in dark red.
        ' The colour only changes how the editor shows the text, not the snippet's characters.
        txthtml.SelectionColor = Color.DarkRed
        txthtml.SelectedText = txthtml.SelectedText + "<td></td>"
        ' Puts keyboard focus back in the editor so typing can continue right after the inserted
        ' snippet.
        txthtml.Focus()
        ' After the replacement the selection is an empty caret after the snippet, so this resets
        ' the colour of text typed next to black instead of continuing in dark red.
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Header-cell counterpart of the cell snippet above, shown in dark blue. MenuItem101 inserts
    ''' the same text in the same colour.
    ''' </summary>
    Private Sub MenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem52.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<th></th>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' The frame snippets leave SelectionColor untouched, so they are inserted in whatever colour
    ''' is current at the caret.
    ''' </summary>
    Private Sub MenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem53.Click
        ' MenuItem103 inserts the same text, so a change to any frame snippet here needs the
        ' matching change in MenuItem103 to MenuItem107.
        txthtml.SelectedText = txthtml.SelectedText + "<frameset></frameset>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem54.Click
        ' <frame> is a void element, so no closing tag is appended.
        txthtml.SelectedText = txthtml.SelectedText + "<frame>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem55.Click
        ' Doubled quotes in the VB literal produce empty attribute values, giving <base href=""
        ' target=""> for the user to fill in.
        txthtml.SelectedText = txthtml.SelectedText + "<base href="""" target="""">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem56.Click
        txthtml.SelectedText = txthtml.SelectedText + "<iframe></iframe>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem57.Click
        txthtml.SelectedText = txthtml.SelectedText + "<noframes></noframes>"
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' All form and list snippets from here through MenuItem66 share dark orange. The same set is
    ''' repeated by MenuItem114 to MenuItem121 and MenuItem109 to MenuItem112.
    ''' </summary>
    Private Sub MenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem67.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<form action=""""></form>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem68.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Button input with an empty value, so the button has no caption until one is typed in.
        txthtml.SelectedText = txthtml.SelectedText + "<input type=""button"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem69.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Radio input with a preset value of "check me". MenuItem70 inserts a radio input whose
        ' value is empty instead.
        txthtml.SelectedText = txthtml.SelectedText + "<input type=""radio"" name="""" value=""check me"">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem70.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Radio input with empty name and value. Radio buttons only act as one group once they are
        ' given the same name.
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""radio"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem71.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Two <option> tags without closing tags are left for the user to fill in. The MenuItem72
        ' variant adds size=4, which makes the list show four rows at once.
        txthtml.SelectedText = txthtml.SelectedText + "<select name=""""><option><option></select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem72.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<select name="""" size=4><option><option></select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem73.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Image-type input with an empty src and border fixed at "0".
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""image"" src="""" border=""0"">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem74.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Password input; browsers mask what is typed into it.
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""password"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Unordered list container; the items themselves come from the &lt;li&gt; snippet of
    ''' MenuItem65.
    ''' </summary>
    Private Sub MenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem63.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<ul></ul>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem64.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Definition description snippet, coloured with the list group.
        txthtml.SelectedText = txthtml.SelectedText + "<dd></dd>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem65.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<li></li>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem66.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<menu></menu>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem58.Click
        ' Inserts two sound elements together, each with an empty src for the user to fill in: a
        ' hidden, autostarting embed with loop="0" and a bgsound that loops forever. MenuItem123
        ' inserts the same text.
        txthtml.SelectedText = txthtml.SelectedText + "<embed src="""" autostart=""true"" hidden=""true"" loop=""0""><bgsound src="""" loop=""infinite"">"
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' Each click creates a new Form3 and shows it without blocking, so several instances can be
    ''' open at once and this form stays usable.
    ''' </summary>
    Private Sub Button34_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim wizard As New Form3
        wizard.Show()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Same new-window Form3 launch as Button34; MenuItem77 does it too.
        Dim wizard As New Form3
        wizard.Show()
    End Sub

    Private Sub MenuItem15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Undo, cut, copy and paste are passed straight to the editor control, so they follow its own
    ''' undo and clipboard behaviour.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        txthtml.Undo()
    End Sub

    Private Sub MenuItem15_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        txthtml.Cut()
    End Sub

    Private Sub MenuItem26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        txthtml.Copy()
    End Sub

    Private Sub MenuItem33_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        txthtml.Paste()
    End Sub

    Private Sub MenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem77.Click
        Dim wizard As New Form3
        wizard.Show()
    End Sub

    ''' <summary>
    ''' Opening and saving live in the form's open and save routines; these two menu items only call
    ''' them.
    ''' </summary>
    Private Sub MenuItem124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem124.Click
        open()
    End Sub

    Private Sub MenuItem125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem125.Click
        save()
    End Sub

    Private Sub MenuItem126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem126.Click
        ' Returns a minimised or maximised editor window to its normal size before Explorer is
        ' launched.
        WindowState = FormWindowState.Normal
        ' The tripled quotes wrap the fixed path in double quotes inside the command string.
        ' NormalFocus starts the new window with focus, and the process id returned by Shell is
        ' discarded.
        Shell("""c:\windows\explorer""", AppWinStyle.NormalFocus)
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' Copies the whole document: focus first, then SelectAll, then Copy. The selection is left
    ''' covering all the text, so a snippet inserted straight afterwards is appended at the very
    ''' end. For example, "&lt;p&gt;x&lt;/p&gt;" plus "&lt;br&gt;" gives
    ''' "&lt;p&gt;x&lt;/p&gt;&lt;br&gt;".
    ''' </summary>
    Private Sub MenuItem127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem127.Click
        txthtml.Focus()
        txthtml.SelectAll()
        txthtml.Copy()
        ' The message is shown after Copy, so the clipboard already holds the text while the box
        ' is open.
        MsgBox("All text has been copied to clipboard to be pasted into your word processor", MsgBoxStyle.Information)
    End Sub

    Private Sub MenuItem128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem128.Click
        Close()
    End Sub

    ''' <summary>
    ''' Body tag with an empty bgcolor value; no closing tag is inserted.
    ''' </summary>
    Private Sub MenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem78.Click
        txthtml.SelectedText = txthtml.SelectedText + "<body bgcolor="""">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem79.Click
        ' Three filter pairs, with the JPG pair listed first.
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ' Clearing FileName on the shared ofd1 makes an empty name mean the user cancelled.
        ' Without it, a name left from an earlier pick here or in MenuItem83 would be reused.
        ofd1.FileName = ""
        ' The dialog's result is ignored; cancelling is detected only through the empty FileName
        ' check below.
        ofd1.ShowDialog()
        ' From here on, any runtime error makes execution continue with the next statement, so a
        ' failure while building or inserting the tag is not reported.
        On Error Resume Next
        If ofd1.FileName = "" Then
            MsgBox("No Image was selected")
            Exit Sub
        End If

        ' Only the file name is kept, prefixed with ../, so the page expects the image in the
        ' folder above it. Picking C:\pics\sky.jpg inserts <body background ="../sky.jpg">, with
        ' Chr(34) supplying the double quotes.
        txthtml.SelectedText = txthtml.SelectedText + "<body background =" & Chr(34) & "../" & System.IO.Path.GetFileName(ofd1.FileName) & Chr(34) & ">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem80.Click
        txthtml.SelectedText = txthtml.SelectedText + "<div align=""center""></div>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem81.Click
        txthtml.SelectionColor = Color.Red
        ' Mail links are red and web links blue. The mailto: target is left without an address for
        ' the user to complete.
        txthtml.SelectedText = txthtml.SelectedText + "<a href=""mailto:""></a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem82.Click
        txthtml.SelectionColor = Color.Blue
        txthtml.SelectedText = txthtml.SelectedText + "<a href=""http://www.""></a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem83.Click
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ofd1.FileName = ""
        ofd1.ShowDialog()
        On Error Resume Next
        ' Because FileName was cleared above, cancelling leaves it empty and the handler exits
        ' before inserting anything.
        If ofd1.FileName = "" Then
            MsgBox("No Image was selected")
            Exit Sub
        End If
        ' Same picker flow as the background image. C:\pics\sky.jpg becomes <img
        ' src="../sky.jpg">; the opening quote is written inside the literal and the closing one
        ' comes from Chr(34).
        txthtml.SelectedText = txthtml.SelectedText + "<img src=""../" & System.IO.Path.GetFileName(ofd1.FileName) & Chr(34) & ">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem84.Click
        txthtml.SelectedText = txthtml.SelectedText + "<HR>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem85.Click
        txthtml.SelectedText = txthtml.SelectedText + "<br>"
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' href="#" points the link at the current page as a placeholder target.
    ''' </summary>
    Private Sub MenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem86.Click
        txthtml.SelectedText = txthtml.SelectedText + "<a href=""#""></a>"
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' The font snippets are inserted without setting a colour first, but still reset
    ''' SelectionColor to black afterwards, so text typed after them is black.
    ''' </summary>
    Private Sub MenuItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem88.Click
        txthtml.SelectedText = txthtml.SelectedText + "<font face=""""></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem89.Click
        txthtml.SelectedText = txthtml.SelectedText + "<font color=""""></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' The text style snippets, from bold through marquee, share dark magenta.
    ''' </summary>
    Private Sub MenuItem90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem90.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText + "<B></B>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem91.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText + "<I></I>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem92.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText + "<U></U>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem93.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText + "<SUP></SUP>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem94.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText + "<SUB></SUB>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem95.Click
        txthtml.SelectionColor = Color.DarkMagenta
        ' MARQUEE makes its contents scroll in browsers that support it.
        txthtml.SelectedText = txthtml.SelectedText + "<MARQUEE></MARQUEE>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem97.Click
        txthtml.SelectionColor = Color.DarkTurquoise
        ' Full table tag with every attribute present but empty, so the user only fills in values.
        ' MenuItem98 inserts a bare table instead.
        txthtml.SelectedText = txthtml.SelectedText + "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem98.Click
        txthtml.SelectionColor = Color.DarkBlue
        ' Bare table in dark blue, the same colour used for header cells and the centred table
        ' snippets.
        txthtml.SelectedText = txthtml.SelectedText + "<table></table>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Row snippet in dark orange. MenuItem100 and MenuItem101 below repeat the cell snippets of
    ''' MenuItem51 and MenuItem52 with the same colours.
    ''' </summary>
    Private Sub MenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem99.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<tr></tr>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem100.Click
        txthtml.SelectionColor = Color.DarkRed
        txthtml.SelectedText = txthtml.SelectedText + "<td></td>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem101.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<th></th>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Any change to the text, including the snippet insertions made by the handlers in this file,
    ''' marks the work as unsaved. This handler never clears the message.
    ''' </summary>
    Private Sub txthtml_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txthtml.TextChanged
        StatusBarPanel3.Text = "Current work is not saved"
    End Sub

    ''' <summary>
    ''' MenuItem103 to MenuItem123 duplicate the frame, form, list and sound handlers above item for
    ''' item, with the same text and colours.
    ''' </summary>
    Private Sub MenuItem103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem103.Click
        txthtml.SelectedText = txthtml.SelectedText + "<frameset></frameset>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem104.Click
        txthtml.SelectedText = txthtml.SelectedText + "<frame>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem105.Click
        txthtml.SelectedText = txthtml.SelectedText + "<base href="""" target="""">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem106.Click
        txthtml.SelectedText = txthtml.SelectedText + "<iframe></iframe>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem107.Click
        txthtml.SelectedText = txthtml.SelectedText + "<noframes></noframes>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem114.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<form action=""""></form>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem115.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<input type=""button"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem116.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<input type=""radio"" name="""" value=""check me"">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem117.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""radio"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem118.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<select name=""""><option><option></select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem119.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<select name="""" size=4><option><option></select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem120.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""image"" src="""" border=""0"">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem121.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<input name="""" type=""password"" value="""">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem109.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<ul></ul>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem110.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<dd></dd>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem111.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<li></li>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem112.Click
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText + "<menu></menu>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem123.Click
        ' Same two sound elements as MenuItem58.
        txthtml.SelectedText = txthtml.SelectedText + "<embed src="""" autostart=""true"" hidden=""true"" loop=""0""><bgsound src="""" loop=""infinite"">"
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' Centred one-cell table. The "border =" is left without a value for the user to complete.
    ''' MenuItem30 and MenuItem32 insert identical text.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem30_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem32_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same centred table with a mail link in its cell, repeated by MenuItem130 and MenuItem131.
    ''' Button50, MenuItem132 and MenuItem133 put a web link there instead.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""mailto:""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""http://www.""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem130.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""mailto:""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem131.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""mailto:""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem132.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""http://www.""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem133.Click
        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText + "<center><table border = ><tr><td><a href=""http://www.""></a></td></tr></table></center>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles TabControl2 and keeps the menu check mark in step with it: visible becomes hidden
    ''' and unchecked, hidden becomes visible and checked.
    ''' </summary>
    Private Sub MenuItem60_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem60.Click
        If TabControl2.Visible = True Then
            TabControl2.Visible = False
            MenuItem60.Checked = False
            ' Jumps to the label at the end, skipping the show branch, so this GoTo acts as the
            ' Else of the If.
            GoTo 20
        End If
        TabControl2.Visible = True
        MenuItem60.Checked = True
20:
    End Sub

    ''' <summary>
    ''' Switches the editor's overall text colour. Black becomes red and the menu item is unchecked.
    ''' Any other colour becomes black and TabControl2 is made visible, with MenuItem6.Checked left
    ''' as it was.
    ''' </summary>
    Private Sub MenuItem6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        If txthtml.ForeColor = Color.Black Then
            txthtml.ForeColor = Color.Red
            MenuItem6.Checked = False
            ' As in the handler above, the jump to label 20 skips the other branch.
            GoTo 20
        End If
        TabControl2.Visible = True
        txthtml.ForeColor = Color.Black
20:
    End Sub

End Class
