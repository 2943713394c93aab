''' <summary>
''' Enables visual styles, then runs the main form until it closes.
''' </summary>
Module Module1

    <STAThread()> _
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New frmMain)
    End Sub

End Module
