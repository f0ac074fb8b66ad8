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
        Application.Run(frmMain)
    End Sub
End Module
