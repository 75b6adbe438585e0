Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class Form1
Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field in this class is declared WithEvents and without New, so each one stays Nothing
    ''' until an instance is assigned. Assigning a new control moves any Handles-clause handlers
    ''' from the old object to the new one. Assigning Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ShowDialog on this OpenFileDialog returns a DialogResult, and its FileName holds a chosen
    ''' path only when that result is OK. A Cancel leaves FileName as it was.
    ''' </summary>
    Friend WithEvents ofd1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A StatusBarPanel shows its Text only after it is added to a StatusBar's Panels and that
    ''' StatusBar has ShowPanels set to True.
    ''' </summary>
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these buttons directly, and Handles
    ''' clauses can bind their Click events.
    ''' </summary>
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage is displayed only after it is added to a TabControl's TabPages collection. Until
    ''' then its child controls stay hidden.
    ''' </summary>
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This PrintDialog writes the user's printer choices into its PrinterSettings, or into the
    ''' settings of the PrintDocument assigned to its Document property. Printing then goes through
    ''' a System.Drawing.Printing PrintDocument.
    ''' </summary>
    Friend WithEvents pd1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' These MenuItem objects come from the classic MainMenu API. Each raises Click only after it
    ''' is added to a Menu's MenuItems collection.
    ''' </summary>
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem56 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem57 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem62 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' These buttons behave like those above: each Click handler runs only once the field holds an
    ''' instance that has been added to a visible parent control.
    ''' </summary>
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button

End Class
