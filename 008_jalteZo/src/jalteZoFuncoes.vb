' Shared helpers for the utility application: styling for expandable panels, prepending messages
' to a log grid, a popup notification, and the startup guard. utiInit claims a per-terminal
' control file unless /SID is given, then checks or registers the machine-and-folder ID stored in
' MXCIICFI. /ID rewrites that ID and ends the start. A normal start writes a reference number and
' touches the control file, which utiUpdControl keeps refreshing at most once every ten seconds.
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Extensoes

Module jalteZoFuncoes 'Utilitarios BRAVIRA

    ''' <summary>
    ''' Key of this application's row in MXCIICFI.
    ''' </summary>
    Const cAppName As String = "UTI"
    Public cControl As String = "MXUTICFI.CTR"
    ''' <summary>
    ''' Time of the last control-file touch; it stays Nothing until the first touch.
    ''' </summary>
    Dim cBRAVIRA_Control As Date = Nothing

    ''' <summary>
    ''' The cast accepts only a DotNetBar ExpandablePanel, so any other control throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub DefPadraoComponents(oControl As Control)

        Dim KDEFCOR = Color.FromArgb(227, 235, 246)

        Dim _KCOR_FNT = Color.FromArgb(43, 43, 43)


        With CType(oControl, DevComponents.DotNetBar.ExpandablePanel)


            .TitleHeight = 40

            .TitleStyle.Border = DevComponents.DotNetBar.eBorderType.None
            .TitleStyle.BackColor1.Color = KDEFCOR
            .TitleStyle.BackColor2.Color = KDEFCOR
            .TitleStyle.ForeColor.Color = _KCOR_FNT
            .TitleStyle.MarginLeft = 10
            .TitleStyle.Alignment = StringAlignment.Near
            .TitleStyle.Font = New Font("Segoe UI Semibold", 12, System.Drawing.FontStyle.Regular)


            .Style.BackColor1.Color = Color.White
            .Style.BackColor2.Color = Color.White

            .ExpandButtonVisible = False

            ' An empty Tag gives a borderless body, and any other Tag gives a single-line border.
            If Empty(.Tag) Then
                .Style.Border = DevComponents.DotNetBar.eBorderType.None
            Else
                .Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
            End If

        End With

    End Sub

    ''' <summary>
    ''' The grid's DataSource must be a DataTable with a DES column; new messages go in at index 0
    ''' so the newest appears first and is selected.
    ''' </summary>
    Public Sub AtualizaGrid(ByVal grAux As DevComponents.DotNetBar.Controls.DataGridViewX, ByVal cMsg As String)

        With CType(grAux.DataSource, DataTable)
            Dim oRow As DataRow = .NewRow
            oRow("DES") = cMsg
            .Rows.InsertAt(oRow, 0)
            grAux.DataSource = CType(grAux.DataSource, DataTable)
        End With

        If grAux.Rows.Count > 0 Then
            grAux.ClearSelection()
            grAux.Rows(0).Selected = True
            grAux.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End If

    End Sub

    Public Sub MostraNotificacao(cTxt As String)

        Dim oNotificar As New Tulpep.NotificationWindow.PopupNotifier With {
           .TitleText = "Cysania Menu - IFood",
           .ContentText = vbCrLf & cTxt,
           .IsRightToLeft = False,
           .ShowCloseButton = True,
           .Image = My.Resources.ResourceManager.GetObject("cysania_adm"),
           .BodyColor = Color.Black
        }

        oNotificar.ContentFont = New Font(oNotificar.ContentFont.Name, 11)
        oNotificar.TitleFont = New Font(oNotificar.TitleFont.Name, 12, System.Drawing.FontStyle.Bold)

        oNotificar.ShowGrip = False
        oNotificar.TitleColor = Color.White
        oNotificar.ContentColor = Color.Gray
        oNotificar.BorderColor = Color.Black
        oNotificar.ImageSize = New Size(110, 70)
        oNotificar.ImagePadding = New Padding(10)
        oNotificar.ContentHoverColor = Color.Gray
        oNotificar.HeaderHeight = 1
        oNotificar.Delay = 10000


        oNotificar.Popup()

        ' Pumps messages across five mxSleep(500) pauses so the popup can draw and animate before
        ' audio is stopped.
        For nX As Integer = 1 To 5
            Application.DoEvents()
            mxSleep(500)
        Next

        'Stop Music
        My.Computer.Audio.Stop()

    End Sub

    Private Sub uti_StartReference(mxConn As BancoDados.maxConexao)

        ' Keeps at most the last 12 characters of the scaled time; for example, 1234567890123456
        ' becomes 567890123456.
        Dim nRef As Double = Val(Right(Trim(Str(DateInSeconds(Now()) * 1000)), 12))


        mxConn.ExecuteSQL("UPDATE MXCIICFI SET CFIREFCII = " & NumToStr(nRef) &
                          String.Format(" WHERE CFICODCII = '{0}'", cAppName))
    End Sub

    ''' <summary>
    ''' Identity in the form machine name, "|", working folder, so running from another folder or
    ''' machine gives a different ID.
    ''' </summary>
    Private Function uti_ID() As String
        Return Trim(Environment.MachineName & "|" & IO.Directory.GetCurrentDirectory)
    End Function

    Private Function uti_IDInfo(cAux As Object) As String
        Return CType(cAux, String)
    End Function

    Public Function utiInit(ByRef nFile As IO.FileStream, mxConn As BancoDados.maxConexao) As Boolean

        ' Single quotes in the ID are doubled before being embedded in SQL, but the code key is
        ' inserted as is.
        Dim uti_InsertID = Function(cCOD As String, cID As String) "INSERT INTO MXCIICFI ( CFICODCII, CFINIDCII ) VALUES ( '" & cCOD & "', '" & Replace(cID, "'", "''") & "' )"
        Dim uti_UpdateID = Function(cCOD As String, cID As String) "UPDATE MXCIICFI SET CFINIDCII = '" & Replace(cID, "'", "''") & "' WHERE CFICODCII = '" & cCOD & "'"

        utiInit = False
        nFile = Nothing
        Try
            Dim cFileControl As String
            Dim aArgs As String() = Environment.GetCommandLineArgs()
            ' The first command-line argument is stored as parameter 1 for the csConfParametro
            ' checks.
            csParametro(1, If(aArgs.Length >= 2, aArgs(1), Nothing))
            If Not csConfParametro("/SID") Then
                cFileControl = "MXUTI" & StrZero(CFINLJCTR, 3, 0) & ".CNX"
                ' Loops until the control file can be created: if the file survives deletion, the
                ' user may retry or cancel, and cancelling returns False. The created stream goes
                ' back to the caller through nFile.
                Do
                    mxFDel(cFileControl)
                    If IO.File.Exists(cFileControl) Then
                        If MsgBox("Atenção !" &
                                  vbCrLf & vbCrLf & "Outro terminal está configurado" &
                                  vbCrLf & "para operar como roteador" &
                                  vbCrLf & "do módulo " & If(CNX_MASTER, "Master.", "On-line."), vbRetryCancel) = vbCancel Then
                            Exit Function
                        End If
                    Else
                        nFile = mxFCreate(cFileControl)
                        Exit Do
                    End If

                Loop
            End If

            ' Returns the stored ID, or "" when there is no row.
            Dim cIDFile As String = mxConn.mxGetField("MXCIICFI", "TRIM( CFINIDCII )", String.Format("CFICODCII = '{0}'", cAppName), "")

            ' /ID mode only writes or shows the ID; every path through it exits with False, so
            ' normal startup does not continue.
            If csConfParametro("/ID") Then

                If csConfParametro(Nothing, 2) Then
                    If csParametro(2).ToUpper = "/INFO" Then
                        MsgBox("ID: " & uti_IDInfo(cIDFile), MsgBoxStyle.OkOnly)
                        Exit Function
                    End If

                End If

                If Empty(cIDFile) Then
                    mxConn.ExecuteSQL(uti_InsertID(cAppName, uti_ID))
                Else
                    mxConn.ExecuteSQL(uti_UpdateID(cAppName, uti_ID))
                End If
                MsgBox("ID criado para o jalteZo.", MsgBoxStyle.OkOnly)
                Exit Function
            Else

                If Empty(cIDFile) Then
                    'Cria uma definição
                    cIDFile = uti_ID()
                    mxConn.ExecuteSQL(uti_InsertID(cAppName, cIDFile))

                Else


                    ' A differing stored ID is overwritten only when it splits into exactly three
                    ' parts on "|"; any other value stops startup with a message.
                    If cIDFile <> uti_ID() Then
                        If strToArray(uti_IDInfo(cIDFile), "|").GetLength(0) = 3 Then
                            mxConn.ExecuteSQL(uti_UpdateID(cAppName, uti_ID))
                        Else
                            MsgBox("ID do jalteZo não é válido!" &
                                vbCrLf & vbCrLf & "O jalteZo já está sendo executado ou configurado em outra pasta." &
                                vbCrLf & "Utilize jalteZo /ID para criar a definição.", MsgBoxStyle.OkOnly)
                            Exit Function
                        End If
                    End If


                End If
            End If

            uti_StartReference(mxConn)

            utiUpdControl()


            utiInit = True

        Finally

            ' On any failure or early exit, the control file claimed above is released.
            If Not utiInit AndAlso nFile IsNot Nothing Then nFile.Close()

        End Try
    End Function

    ''' <summary>
    ''' Without cTrans, the file is recreated empty at most once every ten seconds; with cTrans, it
    ''' is always replaced by that single line. Both paths record the time.
    ''' </summary>
    Public Sub utiUpdControl(Optional cTrans As String = Nothing)

        ' The throttle compares the ElapTime result with the text "00:00:10".
        If cBRAVIRA_Control <> Nothing AndAlso cTrans Is Nothing AndAlso ElapTime(cBRAVIRA_Control, Now()) < "00:00:10" Then Exit Sub

        If cTrans Is Nothing Then
            mxFCreate(cControl).Close()
        Else
            mxFDel(cControl)
            mxFAddLine(cControl, cTrans)
        End If

        cBRAVIRA_Control = Now()


    End Sub

End Module
