' STAND-IN: Internet Explorer's WebBrowser ActiveX control (AxSHDocVw.AxWebBrowser) needs COM,
' which is not to be had here. This plain control renders nothing: Navigate shows the text of
' the file when the address is a local file, else the address itself.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Public Class AxWebBrowser
    Inherits Control
    Implements ISupportInitialize

    Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
    Private address As String = ""

    Public Sub New()
        Controls.Add(page)
    End Sub

    'The COM control's saved state; Nothing is accepted, and nothing reads it.
    Public Property OcxState As AxHost.State

    Public ReadOnly Property LocationURL As String
        Get
            Return address
        End Get
    End Property

    Public Sub Navigate(ByVal URL As String)
        address = URL
        If File.Exists(URL) Then
            page.Text = File.ReadAllText(URL)
        Else
            page.Text = URL
        End If
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

End Class
