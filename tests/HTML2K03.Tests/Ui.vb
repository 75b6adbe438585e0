Imports System.Linq
Imports System.Reflection

''' <summary>
''' Test helper: starts Form1 as the program does and works it as a user would, answering the
''' modal dialogs (message boxes, file dialogs, Form2) from a Timer on the UI thread.
''' </summary>
Module Ui

    ''' <summary>What a modal dialog showed before it was answered.</summary>
    Class Reply
        Public Shown As Boolean
        Public Done As Boolean
        Public Title As String
        Public Message As String
        Public Dialog As Form
        Public Listed As List(Of String)
    End Class

    'Timers still waiting for a dialog that a failed test never showed; the next start stops them.
    Private ReadOnly armed As New List(Of Timer)

    Function Start() As Form1
        armed.ForEach(Sub(t) t.Stop())
        armed.Clear()
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Clicks a button as a user can, its tab page in front first, or a menu item.</summary>
    Sub Press(ByVal place As Object)
        Dim b = TryCast(place, Button)
        If b Is Nothing Then
            CType(place, MenuItem).PerformClick()
            Return
        End If
        Dim page = TryCast(b.Parent, TabPage)
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
        b.PerformClick()
    End Sub

    ''' <summary>Selects a tab page and raises its TabControl's Click, as a user's click does.</summary>
    Sub ClickTab(ByVal page As TabPage)
        Dim tabs = CType(page.Parent, TabControl)
        tabs.SelectedTab = page
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tabs, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Arms a Timer that waits for the next modal dialog (the one after the dialog of an earlier
    ''' reply, when given), types fileName into its File name box when one is given, and clicks
    ''' the button that bears the text given.
    ''' </summary>
    Function Answer(ByVal button As String, Optional ByVal fileName As String = Nothing, Optional ByVal after As Reply = Nothing) As Reply
        Dim r As New Reply
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Modal AndAlso (after Is Nothing OrElse (after.Done AndAlso o IsNot after.Dialog)))
                               If d Is Nothing Then Return
                               t.Stop()
                               r.Shown = True
                               r.Dialog = d
                               r.Title = d.Text
                               Dim text = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                               If text IsNot Nothing Then r.Message = text.GetValue(d)
                               Dim all = Descendants(d)
                               r.Listed = all.OfType(Of ListView).SelectMany(Function(v) v.Items.Cast(Of ListViewItem)).Select(Function(i) i.Text).ToList()
                               If fileName IsNot Nothing Then all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                               all.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                               r.Done = True
                           End Sub
        armed.Add(t)
        t.Start()
        Return r
    End Function

    Function Descendants(ByVal c As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each k As Control In c.Controls
            all.Add(k)
            all.AddRange(Descendants(k))
        Next
        Return all
    End Function

End Module
