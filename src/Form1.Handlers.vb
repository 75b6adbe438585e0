' Event handlers for a form that edits HTML as plain text in the rich text box txthtml, mostly by
' putting tag templates at the caret from buttons and menu items. Most insert handlers follow one
' pattern: they may set SelectionColor, replace the selection with itself plus a tag, return focus
' to the editor, and reset the color to black for later typing. TabControl1 switches between the
' code view, a preview tab and a tab showing a page from a fixed address. The preview writes the
' editor text to a fixed file and loads that file in AxWebBrowser2. GetHTMLPage reads a URL's body
' for Button19 to load into the editor, and Button21 writes the text to a file and asks the shell
' to print it.
Imports System.IO
Imports System.Net
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to these controls' events. txthtml is the
    ''' editor that nearly every handler in this class reads or writes.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents txthtml As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Preview pane; TabControl1_Click points it at the file written from the editor text.
    ''' </summary>
    Friend WithEvents AxWebBrowser2 As AxSHDocVw.AxWebBrowser
    ''' <summary>
    ''' Shows the fixed page loaded when the "Get Domains" tab is clicked.
    ''' </summary>
    Friend WithEvents AxWebBrowser3 As AxSHDocVw.AxWebBrowser
    ''' <summary>
    ''' Holds text that MenuItem11 copies over the editor's whole content.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Its Text is passed unchanged as the URL to GetHTMLPage by Button19.
    ''' </summary>
    Friend WithEvents tb1 As System.Windows.Forms.TextBox

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        open()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Replaces the whole editor content, not just the selection, with an empty anchor
        ' template.
        txthtml.Text = "<a href=></a>"
    End Sub


    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fmainform = Me
        txthtml.Focus()

        ' ToLongDateString formats with the current culture's long date pattern, so the status
        ' text varies by locale.
        StatusBarPanel1.Text = DateTime.Today.ToLongDateString
        StatusBarPanel2.Text = "HTML PAGE MAKER"
        StatusBarPanel3.Text = ""
        StatusBarPanel4.Text = ""

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        open()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txthtml.SelectionColor = Color.Blue
        ' Assigning SelectedText replaces the selection with itself followed by the anchor.
        ' Selected text is kept and the tag lands after it, and the caret ends after the inserted
        ' text. With nothing selected the tag is simply inserted at the caret.
        txthtml.SelectedText = txthtml.SelectedText & "<a href=""http://www."">" & "</a>"
        txthtml.Focus()
        ' The inserted tag is already blue. Setting black on the now-empty selection only affects
        ' what the user types next.
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txthtml.SelectionColor = Color.Red
        ' The doubled quotes inside the literal produce <a href="mailto:"></a>, leaving the
        ' address to be typed between the quotes.
        txthtml.SelectedText = txthtml.SelectedText & "<a href=""mailto:" & """>" & "</a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub


    Private Sub AxWebBrowser2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWebBrowser2.Enter

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        save()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' This runs on any click on the tab strip, including the Code tab. An empty editor gets
        ' the placeholder, which then stays in it as ordinary text.
        If txthtml.Text = "" Then
            txthtml.Text = "Nothing to Preview"
        End If
        ' Tabs are told apart by caption text, so renaming a tab page's caption silently disables
        ' its branch here.
        If TabControl1.SelectedTab.Text = "Code" Then
            TabControl2.Enabled = True
            TabControl2.Visible = True
        End If

        If TabControl1.SelectedTab.Text = "Preview" Then
            TabControl2.Enabled = False
            TabControl2.Visible = False

            Dim TFN As String
            ' Path.Combine returns its second argument unchanged when that argument is rooted. TFN
            ' is therefore always the fixed path under Program Files, whatever StartupPath is.
            TFN = System.IO.Path.Combine(Application.StartupPath, "c:\Program Files\Html.example\Beginners HTML\file.hdat")
            ' FileMode.Create truncates an existing file, so each preview click overwrites the
            ' previous content. A missing folder or denied access throws out of this handler.
            Dim objWriter As New System.IO.StreamWriter(New System.IO.FileStream(TFN, IO.FileMode.Create))
            objWriter.Write(txthtml.Text)
            ' Closing flushes the writer and releases the file before the browser is asked to load
            ' it. Without this the preview could show stale or partial text.
            objWriter.Close()
            AxWebBrowser2.Navigate(TFN)

        End If
        If TabControl1.SelectedTab.Text = "Get Domains" Then
            TabControl2.Enabled = False
            TabControl2.Visible = False
            ' The fixed page is loaded again on every click on the strip while this tab is
            ' selected.
            AxWebBrowser3.Navigate("http://www.sitetools.example/indexsoft.html")
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        save()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Me.Close()
    End Sub

    Private Sub StatusBar1_PanelClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles StatusBar1.PanelClick

    End Sub

    Private Sub AxWebBrowser3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWebBrowser3.Enter

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ' Clearing the name first matters because the dialog result is never checked. A cancelled
        ' dialog leaves FileName empty, which the test below treats as "no image".
        ofd1.FileName = ""
        ofd1.ShowDialog()
        ' From here on a failing statement is skipped and the next one runs, so an error while
        ' inserting does not reach the user.
        On Error Resume Next
        If ofd1.FileName = "" Then

            MsgBox("No Image was selected")
        Else


            ' Unlike the tag buttons, this replaces the selection outright, so selected text is
            ' lost. Only the file name is kept. For example, C:\pics\cat.jpg becomes <img
            ' src="../cat.jpg">, which expects the image one folder above the saved page.
            txthtml.SelectedText = "<img src=""../" & Path.GetFileName(ofd1.FileName) & """>"
            txthtml.Focus()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        txthtml.SelectedText = txthtml.SelectedText & "<HR>"
        txthtml.Focus()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        txthtml.SelectedText = txthtml.SelectedText & "<br>"
        txthtml.Focus()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' ChrW(34) is a double quote, so this inserts <body bgcolor=""> with an empty value to
        ' fill in.
        txthtml.SelectedText = txthtml.SelectedText & "<body bgcolor=" & ChrW(34) & ChrW(34) & ">"
        txthtml.Focus()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        txthtml.SelectedText = txthtml.SelectedText & "<div align=" & ChrW(34) & "center" & ChrW(34) & "></div>"
        txthtml.Focus()
    End Sub

    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        ' TabControl1_Click disables this control for the Preview and Get Domains tabs. Any tab
        ' change inside it turns it back on.
        TabControl2.Enabled = True
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim msg As String, style As MsgBoxStyle, title As String, response As MsgBoxResult

        msg = "This will clear the editor window, do you want to continue?"  ' Define message.
        ' DefaultButton2 makes No the default, so pressing Enter on the prompt does not clear the
        ' editor.
        style = MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 ' Define buttons.
        title = "Clear Editor Window"    ' Define title.


        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Yes Then    ' User chose Yes.
            ' Only a Yes answer clears; closing the box or choosing No leaves the text untouched.
            txthtml.Text = ""
            txthtml.Focus()
        End If
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Replaces all editor text, so whatever was in txthtml is lost.
        txthtml.Text = RichTextBox1.Text
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        txthtml.SelectionColor = Color.DarkTurquoise
        ' Every attribute is written with an empty value ("" in the literal is one quote
        ' character), giving the user a full attribute list to fill or delete.
        txthtml.SelectedText = txthtml.SelectedText & "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>"

        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        txthtml.SelectionColor = Color.DarkRed
        txthtml.SelectedText = txthtml.SelectedText & "<td></td>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click


        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText & "<th></th>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<tr></tr>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        txthtml.SelectionColor = Color.DarkBlue
        ' Inserts <table border = 4></table>; the spaces around = are part of the inserted text.
        txthtml.SelectedText = txthtml.SelectedText & "<table border = 4></table>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' No color is set before inserting, so the tag takes the color already at the selection.
        ' Black is set afterwards only for later typing.
        txthtml.SelectedText = txthtml.SelectedText & "<font face=" & Chr(34) & Chr(34) & "></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' Inserts two tags for background sound: an embed that starts hidden and automatically,
        ' and a bgsound that loops without end. Both src values are left empty.
        txthtml.SelectedText = txthtml.SelectedText & "<embed src=" & Chr(34) & Chr(34) & " autostart=" & Chr(34) & "true" & Chr(34) & " hidden=" & Chr(34) & "true" & Chr(34) & " loop=" & Chr(34) & "0" & Chr(34) & ">" _
            & "<bgsound src=" & Chr(34) & Chr(34) & " loop=" & Chr(34) & "infinite" & Chr(34) & ">"
        txthtml.Focus()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        txthtml.SelectedText = txthtml.SelectedText & "<font color=" & Chr(34) & Chr(34) & "></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click

        Dim about As New Form2
        ' Passing Me makes this form the owner, and the call blocks until the about form closes.
        about.ShowDialog(Me)
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so it is
        ' disposed here explicitly.
        about.Dispose()

    End Sub

    Private Sub txthtml_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txthtml.MouseDown


    End Sub

    Private Sub txthtml_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthtml.KeyDown

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        ' The editor is cleared only once the page has been read. If GetHTMLPage throws, its
        ' message is shown and the editor keeps its text.
        Try
            ' No proxy arguments are passed, so the request uses WebRequest's default proxy
            ' settings.
            Dim page As String = GetHTMLPage(tb1.Text)
            txthtml.Text = ""
            txthtml.Text = page
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txthtml.Focus()
    End Sub

    ''' <summary>
    ''' Reads the body of the resource at URL and returns it as one string. Any failure, including
    ''' an unparsable or empty URL rejected by WebRequest.Create, is rethrown as a new Exception
    ''' with a fixed message and the original error as InnerException. The proxy arguments only
    ''' matter when UseProxy is True.
    ''' </summary>
    Function GetHTMLPage(ByVal URL As String, _
            Optional ByVal UseProxy As Boolean = False, _
            Optional ByVal ProxyAddress As String = "", Optional ByVal ProxyPort As Integer = 0, _
            Optional ByVal UserName As String = "", _
            Optional ByVal PassWord As String = "", _
            Optional ByVal Domain As String = "") As String
        Try

            ' Create a web request
            Dim web_req As WebRequest = WebRequest.Create(URL)
            ' Set up a proxy if needed. Many systems
            ' need to do this to go through a firewall.
            If UseProxy Then
                ' ProxyPort defaults to 0, so a caller turning on UseProxy must also give a real
                ' port along with the address.
                Dim web_proxy As New WebProxy(ProxyAddress, ProxyPort)
                ' A domain-qualified credential is built only for a non-empty Domain; otherwise
                ' user name and password alone are used.
                If Domain <> "" Then
                    web_proxy.Credentials = New _
                        NetworkCredential(UserName, PassWord, Domain)
                Else
                    web_proxy.Credentials = New _
                        NetworkCredential(UserName, PassWord)
                End If
                web_req.Proxy = web_proxy
            End If
            ' Make a GET request.
            web_req.Method = "GET"

            ' The value is in milliseconds: 120000 ms is two minutes for GetResponse to return
            ' before it throws.
            web_req.Timeout = 120000

            ' Get a response.
            Using web_resp As WebResponse = web_req.GetResponse()

                ' The body is decoded as UTF-8, or as the encoding a byte order mark at its start
                ' names, whatever charset the server declares.
                Dim stream_reader As New _
                    System.IO.StreamReader(web_resp.GetResponseStream, System.Text.Encoding.UTF8)
                ' The whole body is read into memory at once; large pages produce equally large
                ' strings.
                Dim result As String = stream_reader.ReadToEnd()
                ' Closing the reader closes the response stream, and the Using block disposes the
                ' response even if ReadToEnd throws.
                stream_reader.Close()
                Return result
            End Using
        Catch ex As Exception
            ' Callers that show only ex.Message, as Button19 does, see this fixed text; the real
            ' cause is in InnerException.
            Throw New Exception("Could not read html page, since an error happened!", ex)
        End Try
    End Function

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1.TextChanged

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Restores the window from minimized or maximized before a separate window is opened.
        WindowState = FormWindowState.Normal
        ' The path is quoted in case of spaces. With Wait False, Shell returns at once and the -1
        ' timeout has no effect. The process id Shell returns is discarded by Call.
        Call Shell(ChrW(34) & "c:\windows\explorer" & ChrW(34), AppWinStyle.NormalFocus, False, -1)
        txthtml.Focus()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        txthtml.Copy()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim TFN As String
        ' As in the preview, the rooted second argument makes Path.Combine ignore StartupPath. The
        ' file is overwritten on each print.
        TFN = System.IO.Path.Combine(Application.StartupPath, "C:\Program Files\Html.example\Beginners HTML\MyHtmlFile.txt")
        Dim objWriter As New System.IO.StreamWriter(New System.IO.FileStream(TFN, IO.FileMode.Create))
        objWriter.Write(txthtml.Text)
        objWriter.Close()

        Dim info As New ProcessStartInfo()

        With info
            ' The same literal as TFN, repeated rather than reused; both must change together or
            ' the printed file will not be the one just written.
            .FileName = "C:\Program Files\Html.example\Beginners HTML\MyHtmlFile.txt"
            ' The "print" verb asks the shell's handler for the file's type to print it, so the
            ' result depends on which program is registered for .txt files.
            .Verb = "print"
            .WindowStyle = ProcessWindowStyle.Hidden
        End With
        ' Process.Start returns without waiting, so the handler finishes before printing
        ' completes.
        Process.Start(info)

    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        txthtml.Paste()
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        txthtml.Cut()
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        txthtml.Undo()
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectedText = txthtml.SelectedText & "<HR>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        txthtml.Focus()
        ' Focus comes first so the selection is visible; the whole text stays selected after the
        ' handler returns.
        txthtml.SelectAll()
        ' Copy places the full editor text, selected just before, on the clipboard.
        txthtml.Copy()
        MsgBox("All text has been copied to clipboard to be pasted into your word processor", MsgBoxStyle.Information)
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectionColor = Color.Red
        ' Chr(34) gives the same quotes as the doubled literal in Button1, so the markup is
        ' identical to Button1's.
        txthtml.SelectedText = txthtml.SelectedText & "<a href=" & Chr(34) & "mailto:" & Chr(34) & ">" _
            & "</a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectionColor = Color.Blue
        txthtml.SelectedText = txthtml.SelectedText _
            & "<a href=" & Chr(34) & "http://www." & Chr(34) & ">" _
               & "</a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectedText = txthtml.SelectedText & "<br>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        txthtml.SelectionColor = Color.DarkTurquoise
        ' The color is not reset to black afterwards here, so text typed next may continue in
        ' DarkTurquoise.
        txthtml.SelectedText = txthtml.SelectedText & "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>"
        txthtml.Focus()

    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        txthtml.SelectionColor = Color.DarkBlue
        txthtml.SelectedText = txthtml.SelectedText & "<table></table>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectionColor = Color.DarkTurquoise
        txthtml.SelectedText = txthtml.SelectedText & "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>"

        txthtml.Focus()

    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<tr></tr>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectionColor = Color.DarkRed
        txthtml.SelectedText = txthtml.SelectedText & "<td></td>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txthtml.SelectedText = txthtml.SelectedText & "<embed src=" & Chr(34) & Chr(34) & " autostart=" & Chr(34) & "true" & Chr(34) & " hidden=" & Chr(34) & "true" & Chr(34) & " loop=" & Chr(34) & "0" & Chr(34) & ">" _
      & "<bgsound src=" & Chr(34) & Chr(34) & " loop=" & Chr(34) & "infinite" & Chr(34) & ">"

        txthtml.Focus()

    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tb1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1.Enter

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<B></B>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<I></I>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<U></U>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<SUP></SUP>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<SUB></SUB>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<MARQUEE></MARQUEE>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ofd1.FileName = ""
        ofd1.ShowDialog()
        On Error Resume Next
        If ofd1.FileName = "" Then

            MsgBox("No Image was selected")
        Else


            ' Chr(34) and the doubled quote in the literal both produce a double quote, giving,
            ' for example, <body background ="../bg.bmp"> for D:\img\bg.bmp. Like the image
            ' button, it replaces the selection.
            txthtml.SelectedText = "<body background =" & Chr(34) & "../" & Path.GetFileName(ofd1.FileName) & """>"
            txthtml.Focus()
        End If
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ofd1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofd1.FileOk

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        txthtml.SelectedText = txthtml.SelectedText & "<frameset></frameset>"
        txthtml.Focus()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        txthtml.SelectedText = txthtml.SelectedText & "<frame>"
        txthtml.Focus()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        txthtml.SelectedText = txthtml.SelectedText & "<base href="""" target="""">"
        txthtml.Focus()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        txthtml.SelectedText = txthtml.SelectedText & "<iframe></iframe>"
        txthtml.Focus()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        txthtml.SelectedText = txthtml.SelectedText & "<noframes></noframes>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Toggles the second tab control and keeps MenuItem60's check mark matching its
        ' visibility.
        If TabControl2.Visible = True Then
            TabControl2.Visible = False
            MenuItem60.Checked = False
        Else
            TabControl2.Visible = True
            MenuItem60.Checked = True
        End If

    End Sub

    Private Sub MenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem62_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem62.Click

    End Sub

    Private Sub MenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        txthtml.SelectedText = txthtml.SelectedText & "<a href=" & Chr(34) & "#" & Chr(34) & ">" & "</a>"
        txthtml.Focus()
    End Sub

    Private Sub RichTextBox1_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.CursorChanged

    End Sub

    Private Sub txthtml_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthtml.CursorChanged

    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click

        txthtml.SelectionColor = Color.DarkOrange
        ' The name and value attributes are left empty for the user to fill.
        txthtml.SelectedText = txthtml.SelectedText & "<input name=" & Chr(34) & Chr(34) & " type=" & Chr(34) & "radio" & Chr(34) & " value=" & Chr(34) & Chr(34) & ">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<form action=" & Chr(34) & Chr(34) & "></form>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<input type=" & Chr(34) & "button" & Chr(34) & " value=" & Chr(34) & Chr(34) & ">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click


        txthtml.SelectionColor = Color.DarkOrange
        ' A radio button with the value "check me" and an empty name.
        txthtml.SelectedText = txthtml.SelectedText & "<input type=" & Chr(34) & "radio" & Chr(34) & " name=" & Chr(34) & Chr(34) & " value=" & Chr(34) & "check me" & Chr(34) & ">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

        txthtml.SelectionColor = Color.DarkOrange
        ' No size is given, so browsers draw this as a drop-down. The two <option> tags are left
        ' without text or closing tags.
        txthtml.SelectedText = txthtml.SelectedText & "<select name=" & Chr(34) & Chr(34) & ">" & "<option>" & "<option>" & "</select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click

        txthtml.SelectionColor = Color.DarkOrange
        ' size=4 makes the select show as a list box four rows tall, in contrast to the drop-down
        ' from Button40.
        txthtml.SelectedText = txthtml.SelectedText & "<select name=" & Chr(34) & Chr(34) & " size=4>" & "<option>" & "<option>" & "</select>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click

        txthtml.SelectionColor = Color.DarkOrange
        ' The border attribute is set to "0" so the image button has no border.
        txthtml.SelectedText = txthtml.SelectedText & "<input name=" & Chr(34) & Chr(34) & " type=" & Chr(34) & "image" & Chr(34) & " src=" & Chr(34) & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & ">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<input name=" & Chr(34) & Chr(34) & " type=" & Chr(34) & "password" & Chr(34) & " value=" & Chr(34) & Chr(34) & ">"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<ul>" & "</ul>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<dd>" & "</dd>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<li>" & "</li>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click

        txthtml.SelectionColor = Color.DarkOrange
        txthtml.SelectedText = txthtml.SelectedText & "<menu>" & "</menu>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub AxWebBrowser4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Combo1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Combo1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        ' Same insertion as Button9, offered from the menu.
        txthtml.SelectedText = txthtml.SelectedText & "<body bgcolor=" & ChrW(34) & ChrW(34) & ">"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem31_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ofd1.FileName = ""
        ofd1.ShowDialog()
        ' Same flow as Button28: the cleared FileName stands for a cancelled dialog, and errors
        ' after this line are skipped.
        On Error Resume Next
        If ofd1.FileName = "" Then

            MsgBox("No Image was selected")
        Else

            txthtml.SelectedText = "<body background =" & Chr(34) & "../" & Path.GetFileName(ofd1.FileName) & """>"
            txthtml.Focus()
        End If

    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        txthtml.SelectedText = txthtml.SelectedText & "<div align=" & ChrW(34) & "center" & ChrW(34) & "></div>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click

        txthtml.SelectionColor = Color.Red
        txthtml.SelectedText = txthtml.SelectedText & "<a href=" & Chr(34) & "mailto:" & Chr(34) & ">" _
            & "</a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        txthtml.SelectionColor = Color.Blue
        txthtml.SelectedText = txthtml.SelectedText _
            & "<a href=" & Chr(34) & "http://www." & Chr(34) & ">" _
               & "</a>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem37.Click
        ofd1.Filter = "JPG Files(*.jpg)|*.jpg|All files(*.*)|*.*|BMP Files(*.bmp)|*.bmp"
        ofd1.FileName = ""
        ofd1.ShowDialog()
        On Error Resume Next
        If ofd1.FileName = "" Then

            MsgBox("No Image was selected")
        Else

            ' Same markup and rules as Button6: the selection is replaced and only the file name
            ' with a ../ prefix is kept.
            txthtml.SelectedText = "<img src=""../" & Path.GetFileName(ofd1.FileName) & """>"
            txthtml.Focus()
        End If

    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        txthtml.SelectedText = txthtml.SelectedText & "<HR>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem39.Click
        txthtml.SelectedText = txthtml.SelectedText & "<br>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem75.Click
        ' Same markup as Button35: an anchor whose href is "#", pointing at the top of the current
        ' page.
        txthtml.SelectedText = txthtml.SelectedText & "<a href=""#""></a>"
        txthtml.Focus()
    End Sub

    Private Sub MenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem40.Click


        ' Same as Button16: the tag keeps the color already at the selection, and black is set
        ' only for later typing.
        txthtml.SelectedText = txthtml.SelectedText & "<font face=" & Chr(34) & Chr(34) & "></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem41.Click
        txthtml.SelectedText = txthtml.SelectedText & "<font color=" & Chr(34) & Chr(34) & "></font>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click

        txthtml.SelectionColor = Color.DarkMagenta
        ' The menu entries from here down repeat the matching buttons' tags and colors, so a
        ' change to one should be made to its twin.
        txthtml.SelectedText = txthtml.SelectedText & "<B></B>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem43.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<I></I>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem44.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<U></U>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem45.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<SUP></SUP>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem46.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<SUB></SUB>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem47.Click
        txthtml.SelectionColor = Color.DarkMagenta
        txthtml.SelectedText = txthtml.SelectedText & "<MARQUEE></MARQUEE>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem48.Click
        txthtml.SelectionColor = Color.DarkTurquoise
        ' Same template as Button11; unlike MenuItem24 and MenuItem25, this one resets the color
        ' to black afterwards.
        txthtml.SelectedText = txthtml.SelectedText & "<table summary="""" width="""" border="""" frame="""" rules="""" cellspacing="""" cellpadding="""" align="""" bgcolor="""" background=""""></table>"

        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem49.Click
        txthtml.SelectionColor = Color.DarkBlue
        ' Inserts a table with no attributes, unlike Button12, which sets border = 4.
        txthtml.SelectedText = txthtml.SelectedText & "<table></table>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

    Private Sub MenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem50.Click
        txthtml.SelectionColor = Color.DarkOrange
        ' Same as Button13: a DarkOrange table row template.
        txthtml.SelectedText = txthtml.SelectedText & "<tr></tr>"
        txthtml.Focus()
        txthtml.SelectionColor = Color.Black
    End Sub

End Class
