''' <summary>
''' Creates the main form, keeps it in a public field, and runs its message loop until it closes.
''' </summary>
Module mdlMain

    Public frmMain As cfrmMain

    <STAThread()>
    Sub Main()
        frmMain = New cfrmMain
        Application.Run(frmMain)
    End Sub

End Module
