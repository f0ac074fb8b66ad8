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
        LigaRestauracao(frmMain)
        Application.Run(frmMain)
    End Sub

    ''' <summary>After the tray icon's double-click (the restore). Mono raises the restore's Resize only if the state is
    ''' read back before the window manager reports the change. After a timer export from the tray, whose MinimizeBox
    ''' changes make Mono rewrite the hidden window's state, the state already reads Normal and no Resize comes, so the
    ''' form's Resize is raised here (the pickers still hidden tell it has not run). icewm drops the first request to show
    ''' a tray icon that was hidden, so the icon is shown and hidden once more for the next minimize to show it.</summary>
    Sub LigaRestauracao(frmMain As csEltarioLormenia)
        AddHandler frmMain.niExporta.DoubleClick, Sub()
                                                      If frmMain.WindowState = FormWindowState.Normal AndAlso Not frmMain.edDataIni.Visible Then
                                                          GetType(Form).GetMethod("OnResize", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frmMain, {EventArgs.Empty})
                                                      End If
                                                      frmMain.niExporta.Visible = True
                                                      frmMain.niExporta.Visible = False
                                                  End Sub
    End Sub
End Module
