Imports System.IO

''' <summary>
''' One manifest entry: a file in the workspace folder, its copy in the launcher's folder, and
''' optional .config, .pdb and .xml companions that travel with it.
''' </summary>
Public Class csFiles
#Region " DECLARES "
    Private _FileName As String
    Private _PathFrom As String
    Private _PathTo As String

    Private _HasConfig As Boolean
    Private _HasPdb As Boolean
    Private _HasXml As Boolean

    Private _Optional As Boolean

    Private _FileToDate As DateTime
    Private _FileFromDate As DateTime

    Private _Dependencias As List(Of csFiles)
#End Region

#Region " PROPRIEDADES "
#Region " FILES NAME "
    ''' <summary>
    ''' Retorna nome do arquivo
    ''' </summary>
    ''' <returns>Retorna nome do arquivo principal</returns>
    Public ReadOnly Property FileName As String
        Get
            Return Me._FileName
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo a ser copiado
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo a ser copiado</returns>
    Public ReadOnly Property FileNameFullFrom As String
        Get
            Return Path.Combine(Me._PathFrom, Me.FileName)
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo config a ser copiado
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo config a ser copiado</returns>
    Public ReadOnly Property FileNameFullConfigFrom As String
        Get
            ' Unlike pdb and xml, the config name is appended to the full file name, so
            ' CsLoja.exe gives CsLoja.exe.config. With the flag off the result is an empty
            ' string.
            Return If(Me._HasConfig, Me.FileNameFullFrom & "." & "config", "")
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo pdb a ser copiado
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo pdb a ser copiado</returns>
    Public ReadOnly Property FileNameFullPdbFrom As String
        Get
            ' The Substring keeps everything before the last dot of the full path.
            ' "C:\ws\CsLoja.exe" gives "C:\ws\CsLoja", so the result is "C:\ws\CsLoja.pdb".
            ' The xml variants below follow the same rule.
            Return If(Me._HasPdb, Me.FileNameFullFrom.Substring(0, Me.FileNameFullFrom.Length - (Me.FileNameFullFrom.Length - Me.FileNameFullFrom.LastIndexOf("."))) & "." & "pdb", "")
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo xml a ser copiado
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo xml a ser copiado</returns>
    Public ReadOnly Property FileNameFullXmlFrom As String
        Get
            Return If(Me._HasXml, Me.FileNameFullFrom.Substring(0, Me.FileNameFullFrom.Length - (Me.FileNameFullFrom.Length - Me.FileNameFullFrom.LastIndexOf("."))) & "." & "xml", "")
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo destino
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo destino</returns>
    Public ReadOnly Property FileNameFullTo As String
        Get
            Return Path.Combine(Me._PathTo, Me.FileName)
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo config destino
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo config destino</returns>
    Public ReadOnly Property FileNameFullConfigTo As String
        Get
            Return If(Me._HasConfig, Me.FileNameFullTo & "." & "config", "")
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo pdb destino
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo pdb destino</returns>
    Public ReadOnly Property FileNameFullPdbTo As String
        Get
            Return If(Me._HasPdb, Me.FileNameFullTo.Substring(0, Me.FileNameFullTo.Length - (Me.FileNameFullTo.Length - Me.FileNameFullTo.LastIndexOf("."))) & "." & "pdb", "")
        End Get
    End Property

    ''' <summary>
    ''' Retorna nome completo do arquivo xml destino
    ''' </summary>
    ''' <returns>Retorna nome completo do arquivo xml destino</returns>
    Public ReadOnly Property FileNameFullXmlTo As String
        Get
            Return If(Me._HasXml, Me.FileNameFullTo.Substring(0, Me.FileNameFullTo.Length - (Me.FileNameFullTo.Length - Me.FileNameFullTo.LastIndexOf("."))) & "." & "xml", "")
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Arquivo destino existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo existir no destino</returns>
    Public ReadOnly Property HasFileTo As Boolean
        Get
            Return File.Exists(Me.FileNameFullTo)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo config destino existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo config existir no destino</returns>
    Public ReadOnly Property HasFileConfigTo As Boolean
        Get
            Return File.Exists(Me.FileNameFullConfigTo)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo pdb destino existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo pdb existir no destino</returns>
    Public ReadOnly Property HasFilePdbTo As Boolean
        Get
            Return File.Exists(Me.FileNameFullPdbTo)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo xml destino existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo xml existir no destino</returns>
    Public ReadOnly Property HasFileXmlTo As Boolean
        Get
            Return File.Exists(Me.FileNameFullXmlTo)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo origem existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo existir na origem</returns>
    Public ReadOnly Property HasFileFrom As Boolean
        Get
            Return File.Exists(Me.FileNameFullFrom)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo config origem existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo config existir na origem</returns>
    Public ReadOnly Property HasFileConfigFrom As Boolean
        Get
            Return File.Exists(Me.FileNameFullConfigFrom)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo pdb origem existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo pdb existir na origem</returns>
    Public ReadOnly Property HasFilePdbFrom As Boolean
        Get
            Return File.Exists(Me.FileNameFullPdbFrom)
        End Get
    End Property

    ''' <summary>
    ''' Arquivo xml origem existe.
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo xml existir na origem</returns>
    Public ReadOnly Property HasFileXmlFrom As Boolean
        Get
            Return File.Exists(Me.FileNameFullXmlFrom)
        End Get
    End Property

    ''' <summary>
    ''' Retorna data de hora de alteração do arquivo destino
    ''' </summary>
    ''' <returns>Retorna data de hora de alteração do arquivo destino</returns>
    Public ReadOnly Property FileToDate As DateTime
        Get
            Return Me._FileToDate
        End Get
    End Property

    ''' <summary>
    ''' Retorna data de hora de alteração do arquivo origem
    ''' </summary>
    ''' <returns>Retorna data de hora de alteração do arquivo origem</returns>
    Public ReadOnly Property FileFromDate As DateTime
        Get
            Return Me._FileFromDate
        End Get
    End Property

    ''' <summary>
    ''' Retorna as dependências do arquivo.
    ''' <para>Dependências também são arquivos.</para>
    ''' </summary>
    ''' <returns>Retorna as dependências do arquivo (dependências também são arquivos)</returns>
    Public ReadOnly Property Dependencias As List(Of csFiles)
        Get
            ' Stays Nothing until SetDependences receives a table with at least one row. After
            ' that it is a list that may be empty.
            Return Me._Dependencias
        End Get
    End Property

    ''' <summary>
    ''' Arquivo opcional.
    ''' <para>Caso o arquivo não seja encontrado e seja configurado como opcional, a atualização seguirá.</para>
    ''' </summary>
    ''' <returns>VERDADEIRO(True) se arquivo for opcional</returns>
    Public ReadOnly Property IsOptional As Boolean
        Get
            Return Me._Optional
        End Get
    End Property
#End Region

#Region " CONSTRUTOR "
    ''' <summary>
    ''' Construtor da classe arquivo
    ''' </summary>
    ''' <param name="oDataCopy">DataRow formatada contendo informações dos arquivos que serão atualizados</param>
    Public Sub New(ByVal oDataCopy As System.Data.DataRow, ByVal lAllowSet As Boolean)
        ' Every row of both the Application and Dependence tables must carry filecopy,
        ' hasconfig, haspdb, hasxml and optional. Boolean.Parse accepts only "True" or "False"
        ' in any letter case and throws on anything else.
        Me._FileName = oDataCopy("filecopy").ToString()
        Me._HasConfig = Boolean.Parse(CStr(oDataCopy("hasconfig")))
        ' The source folder is resolved once here. Any alternate workspace selection in csMain
        ' must therefore be set before an instance is built.
        Me._PathFrom = csFuncoes.GetPathWorkSpace()
        ' The destination is always the launcher's own folder.
        Me._PathTo = Application.StartupPath
        Me._HasPdb = Boolean.Parse(CStr(oDataCopy("haspdb")))
        Me._HasXml = Boolean.Parse(CStr(oDataCopy("hasxml")))
        Me._Optional = Boolean.Parse(CStr(oDataCopy("optional")))
        ' Passing False defers disk access, so a caller can build the entry without reading
        ' file dates.
        If lAllowSet Then
            Me.SetFiles()
        End If
    End Sub
#End Region

#Region " METHODS "
    ''' <summary>
    ''' Preenche informações dos arquivos
    ''' </summary>
    Public Sub SetFiles()
        ' A missing file leaves its date at DateTime.MinValue, and the copy logic compares
        ' that like any other date.
        If Me.HasFileTo Then
            Me._FileToDate = File.GetLastWriteTime(Me.FileNameFullTo)
        End If

        If Me.HasFileFrom Then
            Me._FileFromDate = File.GetLastWriteTime(Me.FileNameFullFrom)
        End If
    End Sub

    ''' <summary>
    ''' Copia arquivos para o destinos
    ''' </summary>
    ''' <param name="cFileFrom">Arquivo origem</param>
    ''' <param name="cFileTo">Arquivo destino</param>
    Private Sub CopyFile(ByVal cFileFrom As String, ByVal cFileTo As String)
        ' The launcher itself runs from the destination folder, and Windows keeps a running
        ' executable locked. So any file whose name starts with "csLojaOpen." is written
        ' beside it under a new name: csLojaOpen.exe becomes csLojaOpen_upd.exe. The match is
        ' case-sensitive.
        If Path.GetFileName(cFileTo).StartsWith("csLojaOpen.") Then
            cFileTo = cFileTo.Replace("csLojaOpen.", "csLojaOpen_upd.")
        End If
        ' The existing target is deleted first and then copied with overwrite enabled.
        If File.Exists(cFileTo) Then
            File.Delete(cFileTo)
        End If
        ' File.Copy keeps the source's last write time. After a copy the two dates match, so
        ' the next run skips the file.
        File.Copy(cFileFrom, cFileTo, True)
    End Sub

    ''' <summary>
    ''' Copiar arquivo para o destino
    ''' </summary>
    Public Sub CopyFileTo()
        Me.CopyFile(Me.FileNameFullFrom, Me.FileNameFullTo)
    End Sub

    ''' <summary>
    ''' Copiar arquivo Config para o destino
    ''' </summary>
    Public Sub CopyFileConfigTo()
        Me.CopyFile(Me.FileNameFullConfigFrom, Me.FileNameFullConfigTo)
    End Sub

    ''' <summary>
    ''' Copiar arquivo Pdb para o destino
    ''' </summary>
    Public Sub CopyFilePdbTo()
        Me.CopyFile(Me.FileNameFullPdbFrom, Me.FileNameFullPdbTo)
    End Sub

    ''' <summary>
    ''' Copiar arquivo Xml para o destino
    ''' </summary>
    Public Sub CopyFileXmlTo()
        Me.CopyFile(Me.FileNameFullXmlFrom, Me.FileNameFullXmlTo)
    End Sub

    ''' <summary>
    ''' Insere dependências
    ''' toda dependência também deve estar na lista
    ''' </summary>
    ''' <param name="dtDependence">DataTable com as dependências</param>
    Public Sub SetDependences(dtDependence As DataTable)
        If dtDependence IsNot Nothing Then
            If dtDependence.Rows.Count > 0 Then
                ' A dependence belongs to this file when its application column equals
                ' FileName after trimming and lowercasing both. So " CsLoja.EXE" matches
                ' "CsLoja.exe".
                Me._Dependencias = dtDependence.AsEnumerable.Where(Function(oRow) oRow.Field(Of String)(csFuncoes.DATACOLUMN_APPLICATION).Trim.ToLower.Equals(Me.FileName.Trim.ToLower)).Select(Function(oRow)
                                                                                                                                                                                                  ' Dependence dates are always read here, even when
                                                                                                                                                                                                  ' the main file was built without them.
                                                                                                                                                                                                  Dim oDependence As New csFiles(oRow, False)
                                                                                                                                                                                                  oDependence.SetFiles()
                                                                                                                                                                                                  Return oDependence
                                                                                                                                                                                              End Function).ToList
            End If
        End If
    End Sub
#End Region
End Class
