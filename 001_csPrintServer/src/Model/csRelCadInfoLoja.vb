Namespace Model
    ''' <summary>
    ''' Store (company) data printed in the header, named as the columns of Info_Loja.
    ''' </summary>
    Public Class csRelCadInfoLoja
        ''' <summary>
        ''' Every property is a String, so whatever text the Info_Loja columns hold reaches the
        ''' header as is, and an unset one stays Nothing.
        ''' </summary>
        Public Property CFIRAZLOJ As String
        Public Property CFIFANLOJ As String
        Public Property CFIENDLOJ As String
        Public Property CFINENLOJ As String
        Public Property CFICPLLOJ As String
        Public Property CFIBAILOJ As String
        Public Property CFICIDLOJ As String
        Public Property CFIESTLOJ As String
        Public Property CFICEPLOJ As String
        Public Property CFIFONLOJ As String
        Public Property CFICGCLOJ As String
        Public Property CFIINELOJ As String
        Public Property CFIEMLLOJ As String
        Public Property CFIHPGLOJ As String
        ''' <summary>
        ''' CFIEND2LOJ through CFIINE2LOJ repeat five of the earlier column names (END, FON, HPG,
        ''' CGC, INE) with a 2 added.
        ''' </summary>
        Public Property CFIEND2LOJ As String
        Public Property CFIFON2LOJ As String
        Public Property CFIHPG2LOJ As String
        Public Property CFICGC2LOJ As String
        Public Property CFIINE2LOJ As String
    End Class
End Namespace
