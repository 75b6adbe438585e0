''' <summary>
''' Anchor Wizard: a modeless window that builds a link from an address and a text, and puts it
''' into the main editor at the caret.
''' </summary>
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Insert writes the link the way the tag buttons do: after any selected text, then the editor
    ''' takes the focus. The window stays open for more links.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fmainform.txthtml.SelectedText = fmainform.txthtml.SelectedText & "<a href=""" & tb1.Text & """>" & tb2.Text & "</a>"
        fmainform.txthtml.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
