Imports System.IO
Imports System.Text
Imports Microsoft.Win32

''' <summary>
''' Shared helpers. Workspace paths and the last check date are kept in user settings, the INI
''' and the registry.
''' </summary>
Public Class csFuncoes
#Region " DECLARES "
    ' SISTEMA
    Friend Const SISTEMA As String = "Control Shop"
    Friend Const PATH_WORK_SPACE As String = "PathWorkSpace"

    ' CONSTANTES
    ' ARQUIVOS
    Friend Const FILE_TO_COPY As String = "ToCopy.xml"
    ''' <summary>
    ''' This is a relative name, so the file is resolved against the current directory. The
    ''' generated shortcuts set that to the launcher's folder.
    ''' </summary>
    Friend Const FILE_INI As String = "csLojaOpen.ini"
    ' EXECUTAVEIS
    Friend Const APP_TO_OPEN As String = "CsLoja.exe"

    ' PARAMETROS
    '   LINHA DE COMANDO
    Friend Const ARG_WORKSPACE As String = "/WorkSpace"

    ' CONSTANTES DE REGISTRO DE WINDOWS
    Friend Const CS_WIN_REGISTRY As String = "Software\NorriLia\" + SISTEMA
    ''' <summary>
    ''' Registry.GetValue and SetValue need this hive prefix, while
    ''' Registry.CurrentUser.OpenSubKey is given CS_WIN_REGISTRY without it.
    ''' </summary>
    Friend Const HKEY_CURRENT_USER As String = "HKEY_CURRENT_USER\"
    Friend Const HKEY_ULTIMAVERIFICACAO As String = "UltimaVerificacao"
    ''' <summary>
    ''' Carries backslashes on both sides so it can be appended directly to CS_WIN_REGISTRY.
    ''' IniSection2 strips them.
    ''' </summary>
    Friend Const HKEY_SHORTCUT As String = "\Shortcut\"

    ' CONSTANTES UTILIZADAS NOS ARQUIVOS TOCOPY
    Friend Const DATASET_TOCOPY As String = "ToCopy"
    Friend Const DATATABLE_APPLICATION As String = "Application"
    Friend Const DATATABLE_DEPENDENCE As String = "Dependence"
    Friend Const DATACOLUMN_FILECOPY As String = "filecopy"
    Friend Const DATACOLUMN_HASCONFIG As String = "hasconfig"
    Friend Const DATACOLUMN_HASPDB As String = "haspdb"
    Friend Const DATACOLUMN_HASXML As String = "hasxml"
    Friend Const DATACOLUMN_APPLICATION As String = "application"
    Friend Const DATACOLUMN_OPTIONAL As String = "optional"
#End Region

#Region " PRIVATE METHODS "
#Region " INI FILE "
    ''' <summary>
    ''' Seção 1 do arquivo INI
    ''' </summary>
    ''' <returns>Retorna Seção 1</returns>
    Private Shared ReadOnly Property IniSection1 As String
        Get
            ' Sections are keyed by computer name, so one INI can hold settings for several
            ' machines.
            Return My.Computer.Name
        End Get
    End Property

    ''' <summary>
    ''' Seção 2 do arquivo INI
    ''' </summary>
    ''' <returns>Retorna Seção 2</returns>
    Private Shared ReadOnly Property IniSection2 As String
        Get
            ' For a computer named PDV01 this is "PDV01_Shortcut".
            Return IniSection1 & "_" & HKEY_SHORTCUT.Replace("\", "").Trim
        End Get
    End Property

    ''' <summary>
    ''' Seção do Arquivo INI
    ''' </summary>
    ''' <returns>Retorna seção de acordo com o parametro</returns>
    Private Shared ReadOnly Property IniSection(ByVal cKey As String) As String
        Get
            ' Only PathWorkSpace and UltimaVerificacao live in the computer's own section. Any
            ' other key is an alternate workspace name and goes to the Shortcut section.
            Return If({csFuncoes.PATH_WORK_SPACE, csFuncoes.HKEY_ULTIMAVERIFICACAO}.Contains(cKey), csFuncoes.IniSection1, csFuncoes.IniSection2)
        End Get
    End Property

    ''' <summary>
    ''' Verifica instância do arquivo INI, e cria se necessário
    ''' </summary>
    Private Shared Sub CheckINI()
        ' The INI is loaded once and cached in csMain.mxIni. Later reads and writes use that
        ' copy and never reload the file.
        If csMain.mxIni Is Nothing Then
            csMain.mxIni = New csIniFile
            csMain.mxIni.InitialNote = New String() {"*** ATENCAO:", "*** As alteracoes efetuadas manualmente neste arquivo nao terao efeito."}
            csMain.mxIni.Load(csFuncoes.FILE_INI, False)
        End If
    End Sub

    ''' <summary>
    ''' Retorna Chave do Arquivo INI
    ''' </summary>
    ''' <param name="Key">Nome da chave</param>
    ''' <returns>Retorna Chave</returns>
    Private Shared Function ReadINI(ByVal Key As String) As String
        Call csFuncoes.CheckINI()
        Return csMain.mxIni.GetKeyValue(csFuncoes.IniSection(Key), Key)
    End Function

    ''' <summary>
    ''' Grava configuração no arquivo ini
    ''' </summary>
    ''' <param name="Key">Chave</param>
    ''' <param name="Value">Valor da Chave</param>
    Private Shared Sub WriteINI(ByVal Key As String, ByVal Value As String, Optional ByVal lSave As Boolean = True)
        Call csFuncoes.CheckINI()
        csMain.mxIni.SetKeyValue(csFuncoes.IniSection(Key), Key, Value)
        If lSave Then csMain.mxIni.Save(csFuncoes.FILE_INI)
    End Sub

    ''' <summary>
    ''' Cria Arquivo ini, caso não exista
    ''' </summary>
    Public Shared Sub CreateINI()
        ' Runs only when no INI exists yet. Registry and user-setting values seed it, and the
        ' single Save at the end writes them all at once.
        If Not File.Exists(csFuncoes.FILE_INI) Then
            Call csFuncoes.WriteINI(csFuncoes.HKEY_ULTIMAVERIFICACAO, CStr(Registry.GetValue(csFuncoes.HKEY_CURRENT_USER + csFuncoes.CS_WIN_REGISTRY, csFuncoes.HKEY_ULTIMAVERIFICACAO, "")), False)

            Call csFuncoes.WriteINI(csFuncoes.PATH_WORK_SPACE, My.MySettings.Default.PathWorkSpace, False)

            Dim oShortCut As RegistryKey
            oShortCut = Registry.CurrentUser.OpenSubKey(csFuncoes.CS_WIN_REGISTRY + csFuncoes.HKEY_SHORTCUT, RegistryKeyPermissionCheck.ReadSubTree)

            If oShortCut IsNot Nothing AndAlso oShortCut.ValueCount > 0 Then
                For Each cAnotherWorkSpace In oShortCut.GetValueNames
                    ' Each value name under the Shortcut key becomes an INI key, which
                    ' IniSection routes to the Shortcut section.
                    csFuncoes.WriteINI(cAnotherWorkSpace, csFuncoes.GetAnotherWorkSpace(cAnotherWorkSpace), False)
                Next
            End If
            If oShortCut IsNot Nothing Then oShortCut.Close()

            csMain.mxIni.Save(csFuncoes.FILE_INI)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Verifica se arquivo ToCopy.xml existe no servidor
    ''' </summary>
    Public Shared Function IsToCopyExists(Optional ByVal lMsg As Boolean = True, Optional ByRef cFile As String = Nothing) As Boolean
        ' cFile is set before the check, so the caller gets the path even when the file is
        ' missing.
        cFile = Path.Combine(csFuncoes.GetPathWorkSpace(), csFuncoes.FILE_TO_COPY)
        If File.Exists(cFile) Then
            Return True
        Else
            ' MsgDlg turns each ";" into a line break, so ";;" leaves a blank line before the
            ' path.
            If lMsg Then Call csFuncoes.MsgDlg("Arquivo não encontrado:;;" & cFile, MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Retorna se já foi configurado outro workspace
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se outro workspace configurado</returns>
    Friend Shared Function IsConfiguredAnotherWorkSpace(ByVal cAnotherWorkSpace As String) As Boolean
        Return Not String.IsNullOrEmpty(csFuncoes.GetAnotherWorkSpace(cAnotherWorkSpace))
    End Function

    ''' <summary>
    ''' Retorna se já foi configurado workspace
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se já foi configurado</returns>
    Friend Shared Function IsConfiguredWorkSpace() As Boolean
        Return Not String.IsNullOrEmpty(csFuncoes.ReadDefault)
    End Function

    ''' <summary>
    ''' Configura pasta de acesso
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se pasta existe ou foi configurada</returns>
    Friend Shared Function ConfigureWorkSpace(ByVal cPath As String, Optional ByVal cAnotherWorkSpace As String = Nothing) As Boolean
        ' The default workspace is saved only when cPath has text and no alternate name is
        ' given. An empty cPath with no alternate name saves nothing. Every other combination
        ' takes the alternate branch and returns True.
        If String.IsNullOrEmpty(cPath) AndAlso String.IsNullOrEmpty(cAnotherWorkSpace) Then Return csFuncoes.IsConfiguredWorkSpace()
        If Not (String.IsNullOrEmpty(cPath) OrElse Not String.IsNullOrEmpty(cAnotherWorkSpace)) Then
            My.MySettings.Default.PathWorkSpace = cPath
            My.MySettings.Default.Save()
            ' Reload after Save so the following read sees the value just persisted.
            My.MySettings.Default.Reload()

            Call csFuncoes.WriteINI(csFuncoes.PATH_WORK_SPACE, cPath)
            Return csFuncoes.IsConfiguredWorkSpace()
        Else
            Call csFuncoes.ConfigureAnotherWorkSpace(cAnotherWorkSpace, cPath)
            Return True
        End If
    End Function
#End Region

#Region " FRIEND METHODS "
    ''' <summary>
    ''' Atualiza configurações de acordo com sua ultima versão
    ''' </summary>
    Friend Shared Sub UpgradeSettings()
        ' The flag is cleared and saved right after Upgrade, so previous-version settings are
        ' copied in only once.
        If My.MySettings.Default.UpgradeSettings Then
            My.MySettings.Default.Upgrade()

            My.MySettings.Default.UpgradeSettings = False
            My.MySettings.Default.Save()
        End If

        ' Runs after the upgrade so a new INI is seeded with the migrated PathWorkSpace.
        Call csFuncoes.CreateINI()
    End Sub

    ''' <summary>
    ''' Registra data de última verificação
    ''' </summary>
    ''' <param name="dLast">Data de última verificação</param>
    Friend Shared Sub ConfigureLastVerify(ByVal dLast As DateTime)
        ' The date is stored as text in the current culture's format, identical in the
        ' registry and the INI.
        Call Registry.SetValue(csFuncoes.HKEY_CURRENT_USER + csFuncoes.CS_WIN_REGISTRY, csFuncoes.HKEY_ULTIMAVERIFICACAO, dLast.ToString)
        Call csFuncoes.WriteINI(csFuncoes.HKEY_ULTIMAVERIFICACAO, dLast.ToString)
    End Sub

    ''' <summary>
    ''' Configura outro workspace
    ''' </summary>
    ''' <param name="cAnotherWorkSpace">Path de parametro</param>
    Friend Shared Sub ConfigureAnotherWorkSpace(ByVal cAnotherWorkSpace As String, ByVal cPath As String)
        Call Registry.SetValue(csFuncoes.HKEY_CURRENT_USER + csFuncoes.CS_WIN_REGISTRY + csFuncoes.HKEY_SHORTCUT, cAnotherWorkSpace, cPath)
        Call csFuncoes.WriteINI(cAnotherWorkSpace, cPath)
    End Sub

    ''' <summary>
    ''' Retorna conteúdo do parametro
    ''' </summary>
    ''' <param name="cAnotherWorkSpace">Path de parametro</param>
    ''' <returns>Retorna path configurado no parametro</returns>
    Friend Shared Function GetAnotherWorkSpace(ByVal cAnotherWorkSpace As String) As String
        Dim cAnotherWorkSpaceReturn As String

        ' The registry wins and the INI is only a fallback. The result is never Nothing.
        cAnotherWorkSpaceReturn = CStr(Registry.GetValue(csFuncoes.HKEY_CURRENT_USER + csFuncoes.CS_WIN_REGISTRY + csFuncoes.HKEY_SHORTCUT, cAnotherWorkSpace, Nothing))
        If cAnotherWorkSpaceReturn Is Nothing Then
            cAnotherWorkSpaceReturn = csFuncoes.ReadINI(cAnotherWorkSpace)
            If cAnotherWorkSpaceReturn Is Nothing Then cAnotherWorkSpaceReturn = ""
        End If

        Return cAnotherWorkSpaceReturn
    End Function
#End Region

#Region " PUBLIC METHODS "
    ''' <summary>
    ''' Retorna Path de acesso ao WorkSpace
    ''' </summary>
    ''' <param name="cAnotherWorkSpace">Path de parametro</param>
    ''' <returns>Retorna path de acesso ao WorkSpace</returns>
    Public Shared Function GetPathWorkSpace(Optional ByVal cAnotherWorkSpace As String = Nothing) As String
        ' Precedence: an explicit name first, then the alternate workspace chosen for this run
        ' in csMain, then the default path.
        If Not String.IsNullOrEmpty(cAnotherWorkSpace) Then
            Return csFuncoes.GetAnotherWorkSpace(cAnotherWorkSpace)
        Else
            If csMain.mxIsAnotherWorkSpace Then
                Return csFuncoes.GetAnotherWorkSpace(csMain.mxAnotherWorkSpace)
            Else
                Return csFuncoes.ReadDefault
            End If
        End If
    End Function

    ''' <summary>
    ''' Retornar todos os paths de parametros configurados
    ''' </summary>
    ''' <returns>Retorna todos os paths de parametros</returns>
    Public Shared Function GetAllAnotherWorkSpace() As String
        Dim rtcAllAnotherWorkSpace As New StringBuilder

        Try
            Dim oShortCut As RegistryKey
            oShortCut = Registry.CurrentUser.OpenSubKey(csFuncoes.CS_WIN_REGISTRY + csFuncoes.HKEY_SHORTCUT, RegistryKeyPermissionCheck.ReadSubTree)

            ' The INI section is listed only when the registry key is missing or has no
            ' values. Any error is swallowed and whatever was collected so far is returned.
            If oShortCut IsNot Nothing AndAlso oShortCut.ValueCount > 0 Then
                For Each cAnotherWorkSpace In oShortCut.GetValueNames
                    ' Each entry starts with a line break, so the text begins with one. It is
                    ' empty when nothing is configured.
                    rtcAllAnotherWorkSpace.Append(vbCrLf + cAnotherWorkSpace + " = " + csFuncoes.GetAnotherWorkSpace(cAnotherWorkSpace))
                Next
            Else
                csFuncoes.CheckINI()
                Dim oKeys As csIniFile.IniSection = csMain.mxIni.GetSection(csFuncoes.IniSection2)
                If oKeys IsNot Nothing Then
                    For Each oKey As csIniFile.IniSection.IniKey In oKeys.Keys
                        rtcAllAnotherWorkSpace.Append(vbCrLf + oKey.Name + " = " + oKey.Value)
                    Next

                End If
            End If
            If oShortCut IsNot Nothing Then oShortCut.Close()

        Catch ex As Exception

        End Try

        Return rtcAllAnotherWorkSpace.ToString
    End Function

    ''' <summary>
    ''' Retorna path padrão
    ''' </summary>
    ''' <returns>Retorna path de acesso</returns>
    Public Shared Function ReadDefault() As String
        ' User settings come first, with the INI as fallback. The result can still be Nothing
        ' or empty.
        Dim cDefault As String = My.MySettings.Default.PathWorkSpace
        If String.IsNullOrEmpty(cDefault) Then cDefault = csFuncoes.ReadINI(csFuncoes.PATH_WORK_SPACE)
        Return cDefault
    End Function

    ''' <summary>
    ''' Processa e carrega lista de arquivos ToCopy.xml para comparação
    ''' </summary>
    ''' <param name="lOnlyList">Apenas retornar lista de arquivos para uso interno</param>
    ''' <returns>Lista de arquivos ToCopy.xml</returns>
    Friend Shared Function FilesToCompare(Optional ByVal lOnlyList As Boolean = False) As List(Of csFiles)
        Dim nCount As Int32 = 0
        Dim cFileToCopy As String = Nothing
        Dim oFiles As New List(Of csFiles)

        Try
            ' toCopy.xml
            If csFuncoes.IsToCopyExists(True, cFileToCopy) Then
                Using oStreamFileToCopy = New StreamReader(cFileToCopy)
                    Using dsToCopy As New DataSet
                        dsToCopy.ReadXml(oStreamFileToCopy)
                        oFiles.AddRange(dsToCopy.Tables(csFuncoes.DATATABLE_APPLICATION).AsEnumerable.Select(Function(oRow)
                                                                                                                 ' nCount is shared by the lambda and numbers rows
                                                                                                                 ' from 1 for the splash progress.
                                                                                                                 nCount += 1
                                                                                                                 ' A missing Dependence table passes Nothing, which
                                                                                                                 ' SetDependences ignores.
                                                                                                                 Return csFuncoes.SetNewFile(oRow, nCount, dsToCopy.Tables(csFuncoes.DATATABLE_APPLICATION).Rows.Count, lOnlyList, dsToCopy.Tables(csFuncoes.DATATABLE_DEPENDENCE))
                                                                                                             End Function).ToArray())
                    End Using
                    oStreamFileToCopy.Close()
                End Using
            End If
        Catch ex As Exception
            oFiles = New List(Of csFiles)
            ' ex.ToString keeps the inner stack trace in the message text.
            Throw New Exception("Erro fatal:" + vbCrLf + ex.ToString)
        End Try

        Return oFiles
    End Function

    ''' <summary>
    ''' Copiar arquivos
    ''' </summary>
    ''' <param name="oFiles">Coleção de arquivos</param>
    Friend Shared Sub CopyFiles(ByVal oFiles As List(Of csFiles))
        Dim nCount, nTotCount As Int32

        Try
            If oFiles IsNot Nothing AndAlso oFiles.Count > 0 Then
                ' The total counts every listed file and dependence, but nCount only rises for
                ' files actually copied. With 3 files of 2 dependences each, the splash shows
                ' "( n / 9 )" and may stop at "( 2 / 9 )".
                nTotCount = oFiles.Count + oFiles.Sum(Function(oSum) If(oSum.Dependencias Is Nothing, 0, oSum.Dependencias.Count))
            End If

            For Each oFile In oFiles
                If oFile.HasFileFrom Then
                    csFuncoes.CopyFiles(oFile, nCount, nTotCount)
                ElseIf Not oFile.IsOptional Then
                    ' A missing required file stops the loop, but files copied before it stay
                    ' copied.
                    Throw New Exception("O arquivo " & oFile.FileName & " não está disponível no servidor.")
                End If
            Next
        Catch ex As Exception
            Throw New Exception("Erro: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Controla o processo de cópia do arquivo e de suas depenências
    ''' </summary>
    ''' <param name="oFile">Arquivo de origem (csFiles)</param>
    ''' <param name="nCount">Contador de arquivos</param>
    Private Shared Sub CopyFiles(ByRef oFile As csFiles, ByRef nCount As Int32, ByRef nTotCount As Int32)
        ' se arquivo de destino não existe, ou as datas de modificação são diferentes (sempre cópia para o destino)
        If Not oFile.HasFileTo OrElse oFile.FileFromDate <> oFile.FileToDate Then
            ' Any date difference triggers the copy, so an older file on the server also
            ' replaces a newer local one.
            nCount += 1
            Call csFuncoes.CopyFile(oFile, nCount, nTotCount)
        End If

        If oFile.Dependencias IsNot Nothing Then
            If oFile.Dependencias.Count > 0 Then
                ' Dependences are checked on their own dates even when the main file was not
                ' copied.
                For Each oIten In oFile.Dependencias
                    ' se arquivo de destino não existe, ou as datas de modificação são diferentes (sempre cópia para o destino)
                    If Not oIten.HasFileTo OrElse oIten.FileFromDate <> oIten.FileToDate Then
                        nCount += 1
                        Call csFuncoes.CopyFile(oIten, nCount, nTotCount)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cópia do arquivo principal ou dependência
    ''' </summary>
    ''' <param name="oIten">Arquivo Principal ou Dependência(csFiles)</param>
    ''' <param name="nCount">Contador de arquivos</param>
    Private Overloads Shared Sub CopyFile(ByRef oIten As csFiles, ByRef nCount As Int32, ByRef nTotCount As Int32)
        ' Main files were already checked by the caller; dependences reach their existence
        ' check only here.
        If oIten.HasFileFrom Then
            Call csFuncoes.ApplyCopy(oIten, nCount, nTotCount)
        Else
            If Not oIten.IsOptional Then Throw New Exception("O arquivo " & oIten.FileName & " não está disponível no servidor.")
        End If
    End Sub

    ''' <summary>
    ''' Copia do arquivo config principal
    ''' </summary>
    ''' <param name="oFile">Arquivo Principal (csFiles)</param>
    Private Overloads Shared Sub CopyFileConfig(ByVal oFile As csFiles)
        ' With hasconfig off the path is empty and File.Exists returns False, so the companion
        ' is skipped. A missing companion is also skipped without error.
        If oFile.HasFileConfigFrom Then oFile.CopyFileConfigTo()
    End Sub

    ''' <summary>
    ''' Copia do arquivo pdb principal
    ''' </summary>
    ''' <param name="oFile">Arquivo principal (csFiles)</param>
    Private Overloads Shared Sub CopyFilePdb(ByVal oFile As csFiles)
        If oFile.HasFilePdbFrom Then oFile.CopyFilePdbTo()
    End Sub

    ''' <summary>
    ''' Copia do arquivo xml principal
    ''' </summary>
    ''' <param name="oFile">Arquivo principal (csFiles)</param>
    Private Overloads Shared Sub CopyFileXml(ByVal oFile As csFiles)
        If oFile.HasFileXmlFrom Then oFile.CopyFileXmlTo()
    End Sub

    ''' <summary>
    ''' Aplica uma cópia de arquivo, inclusive seus arquivos possivelmente atrelados
    ''' </summary>
    ''' <param name="oFile">Arquivo Principal(csFile)</param>
    ''' <param name="nCount">Contador de arquivos</param>
    ''' <param name="nTotalCount">Total de Arquivo a serem copiados</param>
    Private Overloads Shared Sub ApplyCopy(ByRef oFile As csFiles, ByVal nCount As Int32, ByVal nTotalCount As Int32)
        Call csMain.SetMessageToSplash(String.Format("Efetuando atualizações ( {0} / {1} ) atualizando {2} ...", nCount, nTotalCount, oFile.FileName))
        ' The main file goes first. If its copy throws, none of its companions are copied.
        oFile.CopyFileTo()

        ' copiar arquivos atrelados
        Call csFuncoes.CopyFileConfig(oFile)
        Call csFuncoes.CopyFilePdb(oFile)
        Call csFuncoes.CopyFileXml(oFile)
    End Sub

    Private Shared Function SetNewFile(ByRef oRow As DataRow, ByVal nCount As Int32, ByVal nTotalCount As Int32, ByVal lOnlyList As Boolean, ByRef dtDependence As DataTable) As csFiles
        Dim oFile As New csFiles(oRow, False)
        oFile.SetDependences(dtDependence)
        ' With lOnlyList True the main file's dates both stay at DateTime.MinValue. They
        ' compare equal, so the file is copied only when the destination is missing.
        If Not lOnlyList Then
            Call csMain.SetMessageToSplash(String.Format("Verificando atualizações ( {0} / {1} ) verificando {2} ...", nCount, nTotalCount, oFile.FileName))
            oFile.SetFiles()
        End If

        Return oFile
    End Function

    ''' <summary>
    ''' Gera o modelo do xml ToCopy
    ''' </summary>
    Friend Shared Sub GenerateSchemaToCopy()

        'cria arquivo xml modelo com as tabelas e colunas esperadas
        Dim dsToCopy As New DataSet(csFuncoes.DATASET_TOCOPY)
        Dim dtApplication As DataTable = dsToCopy.Tables.Add(csFuncoes.DATATABLE_APPLICATION)
        Dim dtDependence As DataTable = dsToCopy.Tables.Add(csFuncoes.DATATABLE_DEPENDENCE)
        With dtApplication.Columns
            .Add(csFuncoes.DATACOLUMN_FILECOPY, GetType(String))
            .Add(csFuncoes.DATACOLUMN_HASCONFIG, GetType(Boolean))
            .Add(csFuncoes.DATACOLUMN_HASPDB, GetType(Boolean))
            .Add(csFuncoes.DATACOLUMN_HASXML, GetType(Boolean))
        End With
        ' One empty row per table makes WriteXml emit an element for each table in the sample
        ' file.
        dtApplication.Rows.Add(dtApplication.NewRow)

        With dtDependence.Columns
            .Add(csFuncoes.DATACOLUMN_FILECOPY, GetType(String))
            .Add(csFuncoes.DATACOLUMN_HASCONFIG, GetType(Boolean))
            .Add(csFuncoes.DATACOLUMN_HASPDB, GetType(Boolean))
            .Add(csFuncoes.DATACOLUMN_HASXML, GetType(Boolean))
            .Add(csFuncoes.DATACOLUMN_APPLICATION, GetType(String))
        End With
        dtDependence.Rows.Add(dtDependence.NewRow)

        dsToCopy.WriteXml(Path.Combine(Application.StartupPath, "ToCopySchema.xml"))
    End Sub

    Friend Shared Function getEmbeddedResource(ByVal cName As String, ByVal cExtension As String, ByVal currentClass As Type) As Stream
        Dim asm As System.Reflection.Assembly

        asm = System.Reflection.Assembly.GetAssembly(currentClass)

        ' A name that already ends in the extension is trimmed first. "Logo.ico" and "Logo"
        ' both ask for "<assembly name>.Logo.ico".
        If cName.ToLower.EndsWith("." & cExtension.ToLower) Then
            cName = cName.Remove(cName.ToLower.LastIndexOf("." & cExtension.ToLower), ("." & cExtension).Length)
        End If

        ' GetManifestResourceStream returns Nothing when no resource has that name.
        Return asm.GetManifestResourceStream(String.Join(".", New String() {asm.GetName.Name, cName, cExtension}))
    End Function

    Friend Shared Sub GenerateShortCut(Optional ByVal cWorkSpace As String = "")
        Using sc As New csShortCut
            ' CommonStartMenu is shared by all users of the machine, while Desktop belongs to
            ' the current user.
            Dim cPaths() As String = {Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu), "Programs", "NorriLia"),
                                      Environment.GetFolderPath(Environment.SpecialFolder.Desktop)}
            For Each cPath As String In cPaths
                With sc
                    ' TrimEnd drops the trailing space when no workspace is given, giving
                    ' "Control Shop" instead of "Control Shop ".
                    .FileName = (csFuncoes.SISTEMA + " " + cWorkSpace).TrimEnd()
                    .DestinationFolder = cPath
                    ' The workspace name is passed to the launcher as its command-line
                    ' argument.
                    .Arguments = cWorkSpace
                    .Description = "Sistema de gestão empresarial (NorriLia)"
                    .IconLocation = Path.Combine(csFuncoes.GetPathWorkSpace(cWorkSpace), "ControlShop.ico")
                    .TargetPath = Path.Combine(Application.StartupPath, "csLojaOpen.exe")
                    .WorkingDirectory = Application.StartupPath
                    .WindowStyle = WindowStyle.Normal

                    ' Falls back to the launcher's own icon when the workspace folder has no
                    ' ControlShop.ico.
                    If Not File.Exists(.IconLocation) Then
                        .IconLocation = .TargetPath
                    End If
                    .Execute()
                End With
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Mensagem Personalizada
    ''' </summary>
    ''' <param name="cMsg">Mensagem a ser apresentada. Caracter ; (ponto-e-virgula) para alterar linha</param>
    ''' <param name="oStyle">Tipo de Janela de apresentação da Mensagem</param>
    Public Overloads Shared Sub MsgDlg(ByVal cMsg As String, Optional ByVal oStyle As MsgBoxStyle = MsgBoxStyle.Information)
        ' An empty or Nothing message shows no box at all.
        If Not String.IsNullOrEmpty(cMsg) Then Call MsgBox(cMsg.Replace(";", vbCrLf), oStyle, csFuncoes.SISTEMA)
    End Sub

#End Region
End Class
