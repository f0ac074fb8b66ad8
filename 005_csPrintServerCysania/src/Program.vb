' The start of 005: runs the startup form Form1.
Module Program
    <STAThread>
    Sub Main()
        Application.Run(New Form1)
    End Sub
End Module
