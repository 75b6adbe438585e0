Partial Public Class Form1
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

   ''' <summary>
   ''' WithEvents lets any Form1 method with a Handles clause naming this field receive its events;
   ''' assigning a new object to the field moves those handlers to it.
   ''' </summary>
   Friend WithEvents MenuItem115 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem116 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem117 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem118 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem119 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem120 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem121 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem122 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem123 As System.Windows.Forms.MenuItem
   ''' <summary>
   ''' The number in a name does not fix menu position, which comes from the item's index in its
   ''' parent's MenuItems collection.
   ''' </summary>
   Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem124 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem125 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem126 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem127 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem128 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem129 As System.Windows.Forms.MenuItem
   ''' <summary>
   ''' Nothing shows until ShowDialog is called; the chosen color is then read from the Color
   ''' property, which keeps its last value between showings.
   ''' </summary>
   Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
   ''' <summary>
   ''' Friend makes these fields reachable from any code in the same assembly, not only from Form1.
   ''' </summary>
   Friend WithEvents Button48 As System.Windows.Forms.Button
   Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
   Friend WithEvents Button49 As System.Windows.Forms.Button
   Friend WithEvents Button50 As System.Windows.Forms.Button
   Friend WithEvents MenuItem130 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem131 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem132 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem133 As System.Windows.Forms.MenuItem
#End Region


End Class
