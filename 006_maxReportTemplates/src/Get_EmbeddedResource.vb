''' <summary>
''' get file  Embedded as Stream
''' </summary>
''' <remarks></remarks>
Public Class Get_EmbeddedResource
    Implements IDisposable

    Private _myAssembly As System.Reflection.Assembly = Nothing

    Public Property actionUpdateRdlc As Func(Of System.IO.Stream, System.IO.Stream)

    Private ReadOnly Property currentAssembly As System.Reflection.Assembly
        Get
            If _myAssembly Is Nothing Then _myAssembly = System.Reflection.Assembly.GetExecutingAssembly
            Return _myAssembly
        End Get
    End Property

    ''' <summary>
    ''' reponse correct name of file
    ''' </summary>
    ''' <param name="cName">name of file</param>
    ''' <param name="cExtension">extension of file , ex :jpg...</param>
    ''' <returns>resource_Path name in dll</returns>
    Private ReadOnly Property resourceName(ByVal cName As String, ByVal cExtension As String) As String
        Get
            If cName.ToLower.EndsWith("." & cExtension.ToLower) Then
                Dim _pos As Integer = cName.ToLower.IndexOf("." & cExtension.ToLower)
                cName = cName.Remove(_pos, ("." & cExtension.ToLower).Count)
            End If
            Return String.Join(".", currentAssembly.GetName().Name, cName, cExtension)
        End Get
    End Property

    Private Function getEmbeddedResource(ByVal cName As String, ByVal cExtension As String, ByVal currentClass As Type) As System.IO.Stream

        'check name of file 
        Dim currAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetAssembly(currentClass)

        ' The suffix test ignores case, so "Logo.JPG" with "jpg" also drops its extension before
        ' the extension is added back.
        If cName.ToLower.EndsWith("." & cExtension.ToLower) Then
            cName = cName.Remove(cName.ToLower.LastIndexOf("." & cExtension.ToLower), ("." & cExtension).Length)
        End If

        ' Builds "<assembly name>.<name>.<extension>", so "logo_demo.jpg" with "jpg" in an
        ' assembly named Lib becomes "Lib.logo_demo.jpg". GetManifestResourceStream returns
        ' Nothing when no resource has that name.
        Return currAssembly.GetManifestResourceStream(String.Join(".", currAssembly.GetName().Name, cName, cExtension))
    End Function

    Public Function GetDefaultLogo() As System.IO.Stream
        Return getEmbeddedResource("logo_demo", "jpg", Me.GetType)
    End Function

    ''' <summary>
    ''' get current assmbly 
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetRdlcAssembly() As System.Reflection.Assembly
        Return System.Reflection.Assembly.GetExecutingAssembly
    End Function


#Region "IDisposable Support"
    Private disposedValue As Boolean ' To détecter les appels redondants

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Only the cached reference is cleared; currentAssembly loads it again on next
                ' use.
                _myAssembly = Nothing
            End If
        End If
        Me.disposedValue = True
    End Sub


    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ne changez pas ce code.  Placez le code de nettoyage dans Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
