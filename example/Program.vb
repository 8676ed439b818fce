' The host program's part: PeldaVik shows the donation dialog, and this does only that.
Module Program
    <STAThread>
    Sub Main()
        Application.Run(New doform())
    End Sub
End Module
