' The My.Resources module the code reads (written by hand: the SDK build runs no resource code generator).
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("jalteZo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cysania_adm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cysania_adm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property erro() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("erro")
            End Get
        End Property

    End Module

End Namespace
