Namespace Model
    ''' <summary>
    ''' Order print parameters (data source csRelImpPedParam).
    ''' </summary>
    Public Class csRelImpPedParam
        Implements IcsRelImpPedParam

        ''' <summary>
        ''' lImpAssinatura is a String, not a Boolean like lClicsPantanal, so the report receives it
        ''' as text.
        ''' </summary>
        Public Property lClicsPantanal As Boolean Implements IcsRelImpPedParam.lClicsPantanal
        Public Property lImpAssinatura As String Implements IcsRelImpPedParam.lImpAssinatura
        ''' <summary>
        ''' Holds image bytes, and DefImageEmpresa in csRelImpDAO returns the default logo in this
        ''' form.
        ''' </summary>
        Public Property LogoEmpresa As Byte() Implements IcsRelImpPedParam.LogoEmpresa
    End Class
End Namespace
