Namespace Model
    ''' <summary>
    ''' Parameters common to the order prints, filled by GenerateBaseParameters.
    ''' </summary>
    Public Interface IcsRelImpPedParam
        Property lClicsPantanal As Boolean
        Property lImpAssinatura As String
        Property LogoEmpresa As Byte()
    End Interface
End Namespace
