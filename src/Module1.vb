Module Module1

    'The main form, set by Form1_Load, so other forms such as Form3 can reach its editor.
    Public fmainform As Form1

End Module
