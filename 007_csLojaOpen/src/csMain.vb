' Starts the launcher. It shows a splash form, reads the command-line arguments and makes sure a
' workspace is configured, asking through a dialog when needed. It then checks and copies files
' and runs csOpen as the main form. ReadArguments sets lReadWorkSpace and mxAnotherWorkSpace, and
' Main reads them afterwards, so ReadArguments must run first. An ArgumentException with an empty
' message means a quiet abort, and TrataErros handles unhandled exceptions on the UI thread.
Option Explicit On
Option Strict On

Imports System.Threading

Public Class csMain

#Region "Variaveis privadas"

    ''' <summary>
    ''' Set by ReadArguments when an argument starting with "/" contains "/workspace" in any letter
    ''' case; it forces the workspace dialog in Main.
    ''' </summary>
    Private Shared lReadWorkSpace As Boolean
    ''' <summary>
    ''' Becomes True only when Main's Try block reaches its end, and the Finally block uses it to
    ''' decide whether to run the main form.
    ''' </summary>
    Private Shared lInitialized As Boolean

#End Region

#Region "Variaveis publicas"

    Public Shared Property mxIni As csIniFile

    Public Shared Property mxSplash As csSplash

    Public Shared Property mxOpen As csOpen

    ''' <summary>
    ''' Holds the last argument that does not start with "/", upper-cased; each later argument
    ''' overwrites an earlier one.
    ''' </summary>
    Public Shared Property mxAnotherWorkSpace As String

    Public Shared ReadOnly Property mxIsAnotherWorkSpace As Boolean
        Get
            ' A value of only whitespace, such as "  ", counts as no workspace.
            Return Not String.IsNullOrEmpty(mxAnotherWorkSpace) AndAlso Not String.IsNullOrWhiteSpace(mxAnotherWorkSpace)
        End Get
    End Property

#End Region

    <STAThread>
    Public Shared Sub Main()

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.DoEvents()

        ' Registered before the splash is shown, so exceptions on this UI thread from the splash
        ' and the main form both reach TrataErros.
        AddHandler Application.ThreadException, AddressOf TrataErros


        If mxSplash Is Nothing Then

            mxSplash = New csSplash()

        End If

        mxSplash.Show()

        Application.DoEvents()

        ' Every ArgumentException with an empty message in this block means "abort quietly": it is
        ' caught without a message and the main form is never run.
        Try

            Application.DoEvents()

            csFuncoes.UpgradeSettings()

            ' Must run before the workspace checks below; a "/?" argument aborts startup from
            ' inside this call.
            ReadArguments()


            ' With "/WorkSpace SHOP2" the dialog opens on SHOP2. With "/WorkSpace" alone, or with
            ' no default workspace configured, it opens empty. "SHOP2" alone skips both dialogs.
            If (lReadWorkSpace AndAlso mxIsAnotherWorkSpace) Then

                Using dlgDefineWorkSpace As New csDefineWorkSpace
                    dlgDefineWorkSpace.AnotherWorkSpace = mxAnotherWorkSpace
                    dlgDefineWorkSpace.BringToFront()
                    dlgDefineWorkSpace.ShowDialog()
                    If dlgDefineWorkSpace.DialogResult = DialogResult.Cancel Then

                        Throw New ArgumentException("")

                    End If
                End Using

            Else
                If (lReadWorkSpace OrElse Not csFuncoes.IsConfiguredWorkSpace()) Then

                    Using dlgDefineWorkSpace As New csDefineWorkSpace
                        dlgDefineWorkSpace.BringToFront()
                        dlgDefineWorkSpace.ShowDialog()

                        If dlgDefineWorkSpace.DialogResult = DialogResult.Cancel Then

                            Throw New ArgumentException("")

                        End If
                    End Using

                End If
            End If

            ' Startup goes on if either the default workspace or the named one is configured;
            ' otherwise a message is shown and startup aborts.
            If csFuncoes.IsConfiguredWorkSpace() OrElse csFuncoes.IsConfiguredAnotherWorkSpace(mxAnotherWorkSpace) Then

                SetMessageToSplash("Aguarde, verificando arquivos ...")
                Dim lMsg As Boolean = True
                Dim cFileToCopy As String = Nothing
                ' A False result aborts quietly. On True, the files from FilesToCompare(False) are
                ' copied, and a Nothing or empty list skips the copy; the check time is recorded
                ' in both cases.
                If csFuncoes.IsToCopyExists(lMsg, cFileToCopy) Then

                    Dim lFiles As List(Of csFiles) = csFuncoes.FilesToCompare(False)

                    If lFiles IsNot Nothing AndAlso lFiles.Count > 0 Then

                        csFuncoes.CopyFiles(lFiles)

                    End If

                    csFuncoes.ConfigureLastVerify(Now())

                Else
                    Throw New ArgumentException("")

                End If

            Else
                csFuncoes.MsgDlg("Configure o acesso ao ambiente de trabalho;e abra a aplicação novamente.", MsgBoxStyle.Exclamation)
                Throw New ArgumentException("")

            End If

            lInitialized = True

        Catch ex As ArgumentException When String.IsNullOrEmpty(ex.Message)

            ' Quiet abort: nothing more is shown here.
            lInitialized = False

        Catch ex As Exception

            ' Any other failure is shown in full, stack trace included, and the main form is
            ' skipped.
            MessageBox.Show(ex.ToString, "Control Shop")

            lInitialized = False

        Finally

            If lInitialized Then

                ' Application.Run blocks until the main form closes, so Dispose below runs only
                ' after that.
                SetMessageToSplash("Aguarde, carregando aplicativo CsLoja.exe ...")

                mxOpen = New csOpen

                Application.Run(mxOpen)

            End If

            ' Runs both after a normal exit and after an abort.
            Dispose()

        End Try

    End Sub

    Public Shared Sub TrataErros(sender As Object, e As ThreadExceptionEventArgs)

        Dim CrashException As Exception = e.Exception

        Dim lMessage As String

        ' The text uses ";" separators, in the same way as the other texts passed to MsgDlg.
        lMessage = "Erro fatal." + ";" + ";" + CrashException.Message

        csFuncoes.MsgDlg(lMessage, MsgBoxStyle.Critical)

        ToKillProcess(System.Reflection.Assembly.GetExecutingAssembly().GetName().Name)

    End Sub

    Public Shared Sub ToKillProcess(ByVal cProcessName As String)

        ' Only the entry whose Id matches the current process is killed, so other running
        ' instances with the same name keep running.
        For Each ProcessToKill As Process In Process.GetProcessesByName(cProcessName)

            If ProcessToKill.Id = Process.GetCurrentProcess().Id Then

                ProcessToKill.Kill()

            End If

        Next

    End Sub

    Public Shared Sub SetMessageToSplash(cMessage As String)

        ' Needs mxSplash to be set already; DoEvents lets the label repaint while the UI thread is
        ' busy.
        mxSplash.mxMessage = cMessage

        Application.DoEvents()

    End Sub

    Private Shared Sub ReadArguments()

        If My.Application.CommandLineArgs IsNot Nothing AndAlso My.Application.CommandLineArgs.Count > 0 Then

            For Each chArgument As String In My.Application.CommandLineArgs

                If Not chArgument.StartsWith("/") Then

                    mxAnotherWorkSpace = chArgument.ToUpper

                Else
                    ' Because this uses Contains, "/WORKSPACE" and "/workspace:x" both match. A
                    ' "/" argument that matches neither case is ignored.
                    If chArgument.ToLower.Contains("/WorkSpace".ToLower) Then

                        lReadWorkSpace = True

                    ElseIf chArgument.Equals("/?") Then

                        Dim lAnotherSpaces As String = csFuncoes.GetAllAnotherWorkSpace()

                        If Not String.IsNullOrEmpty(lAnotherSpaces) Then

                            ' When other workspaces exist, the default is labeled "padrão" instead
                            ' of "ativo".
                            lAnotherSpaces = ";;" + "Ambientes configurados:" + lAnotherSpaces

                        End If

                        csFuncoes.MsgDlg("/WorkSpace  >  Define o ambiente de trabalho." + ";;" +
                               "Ambiente de trabalho " + If(String.IsNullOrEmpty(lAnotherSpaces), "ativo:;", "padrão:;") +
                               csFuncoes.ReadDefault() + lAnotherSpaces, MsgBoxStyle.Information)

                        ' Main catches this as a quiet abort after the help has been shown.
                        Throw New ArgumentException("")

                    End If
                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Disposes each form that was created; this is a private shared helper that works apart from
    ''' IDisposable.
    ''' </summary>
    Private Shared Sub Dispose()

        If mxSplash IsNot Nothing Then

            mxSplash.Dispose()

        End If

        If mxOpen IsNot Nothing Then

            mxOpen.Dispose()

        End If

    End Sub

End Class
