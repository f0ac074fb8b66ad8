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
