Imports System.IO

''' <summary>
''' Arquivo INI: seções [Nome] com chaves Nome=Valor. Linhas iniciadas por ";" são comentários.
''' Nomes de seção e chave são comparados sem diferenciar maiúsculas.
''' </summary>
Public Class csIniFile
#Region " DECLARES "
    Private ReadOnly _Sections As New List(Of IniSection)
#End Region

#Region " PROPRIEDADES "
    ''' <summary>
    ''' Linhas gravadas como comentário no início do arquivo
    ''' </summary>
    Public Property InitialNote As String()
#End Region

#Region " METHODS "
    ''' <summary>
    ''' Carrega arquivo INI. Arquivo inexistente deixa o INI vazio.
    ''' </summary>
    ''' <param name="cFile">Nome do arquivo</param>
    ''' <param name="lMerge">VERDADEIRO(True) mantém as seções já carregadas</param>
    Public Sub Load(ByVal cFile As String, ByVal lMerge As Boolean)
        If Not lMerge Then Me._Sections.Clear()
        If Not File.Exists(cFile) Then Return

        Dim oSection As IniSection = Nothing
        For Each cLine As String In File.ReadAllLines(cFile)
            cLine = cLine.Trim
            If cLine.StartsWith("[") AndAlso cLine.EndsWith("]") Then
                oSection = Me.AddSection(cLine.Substring(1, cLine.Length - 2).Trim)
            ElseIf oSection IsNot Nothing AndAlso Not cLine.StartsWith(";") AndAlso cLine.Contains("=") Then
                ' Só o primeiro "=" separa a chave, o valor pode conter outros.
                oSection.SetKey(cLine.Substring(0, cLine.IndexOf("=")).Trim, cLine.Substring(cLine.IndexOf("=") + 1).Trim)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grava arquivo INI, com a nota inicial como comentário
    ''' </summary>
    ''' <param name="cFile">Nome do arquivo</param>
    Public Sub Save(ByVal cFile As String)
        Dim oLines As New List(Of String)
        If Me.InitialNote IsNot Nothing Then oLines.AddRange(Me.InitialNote.Select(Function(cNote) "; " & cNote))
        For Each oSection In Me._Sections
            oLines.Add("")
            oLines.Add("[" & oSection.Name & "]")
            oLines.AddRange(oSection.Keys.Select(Function(oKey) oKey.Name & "=" & oKey.Value))
        Next
        File.WriteAllLines(cFile, oLines)
    End Sub

    ''' <summary>
    ''' Retorna seção, ou Nothing se não existir
    ''' </summary>
    Public Function GetSection(ByVal cSection As String) As IniSection
        Return Me._Sections.Find(Function(oSection) String.Equals(oSection.Name, cSection, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' Retorna valor da chave, ou Nothing se seção ou chave não existir
    ''' </summary>
    Public Function GetKeyValue(ByVal cSection As String, ByVal cKey As String) As String
        Dim oKey As IniSection.IniKey = Me.GetSection(cSection)?.GetKey(cKey)
        Return oKey?.Value
    End Function

    ''' <summary>
    ''' Grava valor da chave, criando seção e chave se necessário
    ''' </summary>
    Public Sub SetKeyValue(ByVal cSection As String, ByVal cKey As String, ByVal cValue As String)
        Me.AddSection(cSection).SetKey(cKey, cValue)
    End Sub

    Private Function AddSection(ByVal cSection As String) As IniSection
        Dim oSection As IniSection = Me.GetSection(cSection)
        If oSection Is Nothing Then
            oSection = New IniSection With {.Name = cSection}
            Me._Sections.Add(oSection)
        End If
        Return oSection
    End Function
#End Region

    ''' <summary>
    ''' Seção do arquivo INI
    ''' </summary>
    Public Class IniSection
        Public Property Name As String
        Public ReadOnly Property Keys As New List(Of IniKey)

        Friend Function GetKey(ByVal cKey As String) As IniKey
            Return Me.Keys.Find(Function(oKey) String.Equals(oKey.Name, cKey, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Sub SetKey(ByVal cKey As String, ByVal cValue As String)
            Dim oKey As IniKey = Me.GetKey(cKey)
            If oKey Is Nothing Then
                oKey = New IniKey With {.Name = cKey}
                Me.Keys.Add(oKey)
            End If
            oKey.Value = cValue
        End Sub

        ''' <summary>
        ''' Chave da seção
        ''' </summary>
        Public Class IniKey
            Public Property Name As String
            Public Property Value As String
        End Class
    End Class
End Class
