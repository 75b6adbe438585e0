Imports System.IO
Imports System.Linq

''' <summary>
''' Checks every tag inserted by Form1's buttons and menu items; Button1 and Button2 here are
''' Form1's, not Form3's.
''' </summary>
Public Class TagTests

    ''' <summary>
    ''' Each place given inserts the tag after the selected text, which stays in front of it, in
    ''' the colour given where the handler sets one.
    ''' </summary>
    Private Shared Sub Inserts(ByVal f As Form1, ByVal tag As String, ByVal colour As Color, ByVal ParamArray places() As Object)
        ' Each place starts from the same text with all of it selected.
        For Each place In places
            f.txthtml.Text = "sel"
            f.txthtml.Select(0, 3)
            Press(place)
            ' Because the handler writes the selected text followed by the tag, the result is the
            ' selection plus the tag, e.g. "sel<br>".
            Assert.Equal("sel" & tag, f.txthtml.Text)
            ' Color.Empty marks handlers that set no colour, so only the text is checked for them.
            If Not colour.IsEmpty Then
                ' Selecting from 3 for the tag's length reads the colour of the inserted tag
                ' alone.
                f.txthtml.Select(3, tag.Length)
                ' Comparing ARGB values avoids Color's equality, which also compares whether a
                ' colour is a named one.
                Assert.Equal(colour.ToArgb(), f.txthtml.SelectionColor.ToArgb())
            End If
        Next
    End Sub

    <Fact>
    Sub CommonTags()
        Dim f = Start()
        ' The button and its two menu items must produce the same tag; the same pattern holds
        ' below.
        Inserts(f, "<body bgcolor="""">", Color.Empty, f.Button9, f.MenuItem28, f.MenuItem78)
        Inserts(f, "<div align=""center""></div>", Color.Empty, f.Button10, f.MenuItem34, f.MenuItem80)
        Inserts(f, "<a href=""mailto:""></a>", Color.Red, f.Button1, f.MenuItem35, f.MenuItem81)
        Inserts(f, "<a href=""http://www.""></a>", Color.Blue, f.Button2, f.MenuItem36, f.MenuItem82)
        Inserts(f, "<HR>", Color.Empty, f.Button7, f.MenuItem38, f.MenuItem84)
        Inserts(f, "<br>", Color.Empty, f.Button8, f.MenuItem39, f.MenuItem85)
        Inserts(f, "<a href=""#""></a>", Color.Empty, f.Button35, f.MenuItem75, f.MenuItem86)
        f.Close()
    End Sub

    <Fact>
    Sub FontAndTextTags()
        Dim f = Start()
        Inserts(f, "<font face=""""></font>", Color.Empty, f.Button16, f.MenuItem40, f.MenuItem88)
        Inserts(f, "<font color=""""></font>", Color.Empty, f.Button18, f.MenuItem41, f.MenuItem89)
        Inserts(f, "<B></B>", Color.DarkMagenta, f.Button22, f.MenuItem42, f.MenuItem90)
        Inserts(f, "<I></I>", Color.DarkMagenta, f.Button23, f.MenuItem43, f.MenuItem91)
        Inserts(f, "<U></U>", Color.DarkMagenta, f.Button24, f.MenuItem44, f.MenuItem92)
        Inserts(f, "<SUP></SUP>", Color.DarkMagenta, f.Button25, f.MenuItem45, f.MenuItem93)
        Inserts(f, "<SUB></SUB>", Color.DarkMagenta, f.Button27, f.MenuItem46, f.MenuItem94)
        Inserts(f, "<MARQUEE></MARQUEE>", Color.DarkMagenta, f.Button26, f.MenuItem47, f.MenuItem95)
        f.Close()
    End Sub

    <Fact>
    Sub TableTags()
        Dim f = Start()
        Inserts(f, "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>", Color.DarkTurquoise, f.Button11, f.MenuItem48, f.MenuItem97)
        ' Button12 inserts a table with a border, unlike its menu items, so they are checked
        ' apart.
        Inserts(f, "<table border = 4></table>", Color.DarkBlue, f.Button12)
        Inserts(f, "<table></table>", Color.DarkBlue, f.MenuItem49, f.MenuItem98)
        Inserts(f, "<tr></tr>", Color.DarkOrange, f.Button13, f.MenuItem50, f.MenuItem99)
        Inserts(f, "<td></td>", Color.DarkRed, f.Button14, f.MenuItem51, f.MenuItem100)
        Inserts(f, "<th></th>", Color.DarkBlue, f.Button15, f.MenuItem52, f.MenuItem101)
        ' The three compound inserts start with the same table skeleton and differ only in the
        ' cell content.
        Inserts(f, "<center><table border = ><tr><td></td></tr></table></center>", Color.DarkBlue, f.Button48, f.MenuItem30, f.MenuItem32)
        Inserts(f, "<center><table border = ><tr><td><a href=""mailto:""></a></td></tr></table></center>", Color.DarkBlue, f.Button49, f.MenuItem130, f.MenuItem131)
        Inserts(f, "<center><table border = ><tr><td><a href=""http://www.""></a></td></tr></table></center>", Color.DarkBlue, f.Button50, f.MenuItem133, f.MenuItem132)
        f.Close()
    End Sub

    <Fact>
    Sub FrameTags()
        Dim f = Start()
        Inserts(f, "<frameset></frameset>", Color.Empty, f.Button29, f.MenuItem53, f.MenuItem103)
        Inserts(f, "<frame>", Color.Empty, f.Button30, f.MenuItem54, f.MenuItem104)
        Inserts(f, "<base href="""" target="""">", Color.Empty, f.Button31, f.MenuItem55, f.MenuItem105)
        Inserts(f, "<iframe></iframe>", Color.Empty, f.Button32, f.MenuItem56, f.MenuItem106)
        Inserts(f, "<noframes></noframes>", Color.Empty, f.Button33, f.MenuItem57, f.MenuItem107)
        f.Close()
    End Sub

    <Fact>
    Sub FormTags()
        Dim f = Start()
        Inserts(f, "<form action=""""></form>", Color.DarkOrange, f.Button36, f.MenuItem67, f.MenuItem114)
        Inserts(f, "<input type=""button"" value="""">", Color.DarkOrange, f.Button37, f.MenuItem68, f.MenuItem115)
        Inserts(f, "<input type=""radio"" name="""" value=""check me"">", Color.DarkOrange, f.Button38, f.MenuItem69, f.MenuItem116)
        Inserts(f, "<input name="""" type=""radio"" value="""">", Color.DarkOrange, f.Button39, f.MenuItem70, f.MenuItem117)
        Inserts(f, "<select name=""""><option><option></select>", Color.DarkOrange, f.Button40, f.MenuItem71, f.MenuItem118)
        Inserts(f, "<select name="""" size=4><option><option></select>", Color.DarkOrange, f.Button41, f.MenuItem72, f.MenuItem119)
        Inserts(f, "<input name="""" type=""image"" src="""" border=""0"">", Color.DarkOrange, f.Button42, f.MenuItem73, f.MenuItem120)
        Inserts(f, "<input name="""" type=""password"" value="""">", Color.DarkOrange, f.Button43, f.MenuItem74, f.MenuItem121)
        f.Close()
    End Sub

    <Fact>
    Sub ListAndSpecialTags()
        Dim f = Start()
        Inserts(f, "<ul></ul>", Color.DarkOrange, f.Button44, f.MenuItem63, f.MenuItem109)
        Inserts(f, "<dd></dd>", Color.DarkOrange, f.Button45, f.MenuItem64, f.MenuItem110)
        Inserts(f, "<li></li>", Color.DarkOrange, f.Button46, f.MenuItem65, f.MenuItem111)
        Inserts(f, "<menu></menu>", Color.DarkOrange, f.Button47, f.MenuItem66, f.MenuItem112)
        Inserts(f, "<embed src="""" autostart=""true"" hidden=""true"" loop=""0""><bgsound src="""" loop=""infinite"">", Color.Empty, f.Button17, f.MenuItem58, f.MenuItem123)
        f.Close()
    End Sub

    <Fact>
    Sub ImagesBecomeTagsAndNoFileShowsAMessage()
        ' An empty file is enough; only its name reaches the tag.
        Dim image = Path.Combine(Path.GetTempPath(), "sky.jpg")
        File.WriteAllText(image, "")
        ' The first three places insert an image tag and the last three a page background,
        ' matching the If in the check below.
        Dim places As New List(Of Func(Of Form1, Object)) From {Function(f) f.Button6, Function(f) f.MenuItem37, Function(f) f.MenuItem83, Function(f) f.Button28, Function(f) f.MenuItem31, Function(f) f.MenuItem79}
        ' Each place gets a fresh form, so no earlier insert leaks into the next one.
        For i = 0 To 5
            Dim f = Start()
            ' Cancels the file dialog, then answers the message box that follows; after:=cancel
            ' makes the second timer wait until the first has clicked, and skip that dialog.
            Dim cancelShowsTheMessage = Sub()
                                            Dim text = f.txthtml.Text
                                            Dim cancel = Answer("Cancel")
                                            Dim message = Answer("OK", after:=cancel)
                                            Press(places(i)(f))
                                            Assert.Equal("No Image was selected", message.Message)
                                            Assert.Equal(text, f.txthtml.Text)
                                        End Sub
            ' Caret at 1, after the x, with nothing selected.
            f.txthtml.Text = "x"
            f.txthtml.Select(1, 0)
            cancelShowsTheMessage()
            Dim r = Answer("Open", image)
            Press(places(i)(f))
            Assert.True(r.Shown)
            ' The pick of sky.jpg shows up as "../sky.jpg" inside the tag, placed after the x,
            ' e.g. x<img src="../sky.jpg">.
            Assert.Equal(If(i < 3, "x<img src=""../sky.jpg"">", "x<body background =""../sky.jpg"">"), f.txthtml.Text)
            'A later Cancel does not bring the earlier pick back.
            cancelShowsTheMessage()
            ' Closing each form before the next Start leaves a single Form1 on screen.
            f.Close()
        Next
    End Sub

    <Fact>
    Sub AnchorWizardInsertsItsLinkAtTheCaret()
        Dim f = Start()
        ' The toolbar button and both menu items open the same wizard.
        For Each place As Object In {f.Button34, f.MenuItem4, f.MenuItem77}
            f.txthtml.Text = "ab"
            ' Caret between a and b, so the link must land in the middle.
            f.txthtml.Select(1, 0)
            Press(place)
            ' The wizard is modeless, so Press returns with it open; Single also proves that only
            ' one wizard is open.
            Dim wizard = Application.OpenForms.OfType(Of Form3).Single()
            wizard.tb1.Text = "http://www.site.example/"
            wizard.tb2.Text = "Site"
            ' With nothing selected, the wizard's insert puts the link at the caret: a, then the
            ' link, then b.
            wizard.Button1.PerformClick()
            Assert.Equal("a<a href=""http://www.site.example/"">Site</a>b", f.txthtml.Text)
            ' Closing a modeless form disposes it, so the next round opens a fresh wizard.
            wizard.Button2.PerformClick()
            Assert.True(wizard.IsDisposed)
        Next
        f.Close()
    End Sub

End Class
