''' <summary>
''' The services compare a sender with the unqualified m_frmMain: the main form's default
''' instance (My.Forms keeps it in its field m_frmMain).
''' </summary>
Module jalteZoForms

    Friend ReadOnly Property m_frmMain As frmMain
        Get
            Return My.Forms.m_frmMain
        End Get
    End Property

End Module

''' <summary>
''' Under Mono, after the window's own FormClosed: Mono's NotifyIcon(IContainer) does not join the
''' container, so the tray icon is disposed here as frmMain.Dispose would (left to its finalizer, it
''' throws once X11 is gone). Application.Run ends on a WM_QUIT queued when the window is destroyed;
''' a service's completion or tick that runs Application.DoEvents before the loop reads it takes it
''' (Mono's DoEvents stops on it), and a new one for the destroyed window is dropped. The loop going
''' idle with the window gone means that happened: the process ends there.
''' </summary>
Partial Class frmMain

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        MyBase.OnFormClosed(e)
        NotifyIcon1.Dispose()
        If Application.MessageLoop Then AddHandler Application.Idle, Sub() Environment.Exit(0)
    End Sub

End Class
