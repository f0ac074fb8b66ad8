' The start of 003: builds the main window and runs it; the window's refusal (no MXCFGCFI.INI) is shown
' as a message.
Module Program
    <STAThread>
    Sub Main()
        Dim frmMain As csEltarioLormenia
        Try
            frmMain = New csEltarioLormenia
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Integração ELTARIO (LORMENIA)", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return
        End Try
        ' Mono raises Shown before it passes the window state on, so the minimize that Shown makes (tray mode) is
        ' lost: it is made again once Shown is over.
        AddHandler frmMain.Shown, Sub() If frmMain.WindowState = FormWindowState.Minimized Then frmMain.BeginInvoke(New MethodInvoker(Sub() frmMain.WindowState = FormWindowState.Minimized))
        ' After the tray icon's double-click (the restore): Mono raises the restore's Resize only if the state is read
        ' back before the window manager reports the change, and icewm drops the first request to show a tray icon
        ' that was hidden, so the icon is shown and hidden once more for the next minimize to show it.
        AddHandler frmMain.niExporta.DoubleClick, Sub()
                                                      Dim nEstado = frmMain.WindowState
                                                      frmMain.niExporta.Visible = True
                                                      frmMain.niExporta.Visible = False
                                                  End Sub
        Application.Run(frmMain)
    End Sub
End Module
