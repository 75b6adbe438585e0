Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Open button, File > Open and context Open: the chosen file's text replaces the editor's.
    ''' Cancel leaves the editor as it was.
    ''' </summary>
    Private Sub open()
        If odlgtextfile.ShowDialog() = DialogResult.OK Then
            txthtml.Text = System.IO.File.ReadAllText(odlgtextfile.FileName)
            txthtml.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Save button, File > Save and context Save: the editor's text is written to the chosen file.
    ''' Cancel writes nothing.
    ''' </summary>
    Private Sub save()
        If sfd1.ShowDialog() = DialogResult.OK Then
            System.IO.File.WriteAllText(sfd1.FileName, txthtml.Text)
        End If
    End Sub

End Class
