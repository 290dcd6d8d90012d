Public Module Util

    ''' <summary>Opens the screen as a tab (MDI child) of the host window.</summary>
    Public Sub launchRibbon(host As Form, pantalla As Form)
        pantalla.MdiParent = host
        pantalla.Show()
    End Sub

End Module
