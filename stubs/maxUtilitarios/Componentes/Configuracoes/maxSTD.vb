' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxSTD (the maker's framework): the system's
' constants and flags. The flags read INI section [ModoSistema] (ModoTeste, Restaurante, AutoPecas,
' Cliente); the services' *_Ativo flags are plain switches.
Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxSTD
        Public Const SISTEMA As String = "Control Shop"
        Public Const CS_SENHA As String = "erp"

        Public Shared ReadOnly Property lModoTeste As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "ModoTeste", "N") = "S"
            End Get
        End Property

        Public Shared ReadOnly Property lRestaurante As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "Restaurante", "N") = "S"
            End Get
        End Property

        Public Shared ReadOnly Property lAutoPecas As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "AutoPecas", "N") = "S"
            End Get
        End Property

        Public Shared ReadOnly Property CLIENTE As String
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "Cliente", "")
            End Get
        End Property

        Public Shared mxIntegraUploadECommerce_Ativo As Boolean
        Public Shared mxIntegraReplicacao_Ativo As Boolean
        Public Shared mxIntegraPagueMax_Ativo As Boolean
        Public Shared mxIntegraNotouMe_Ativo As Boolean
        Public Shared mxIntegraDownLoadEConnex_Ativo As Boolean
        Public Shared mxIntegraDownLoadECommerce_Ativo As Boolean
        Public Shared mxProcessaOrcamento_Ativo As Boolean
        Public Shared mxIntegraAccount_Ativo As Boolean
        Public Shared mxWhatsApp_Ativo As Boolean
        Public Shared mxIntegraIFood_Ativo As Boolean
        Public Shared mxIntegraUploadNfEConnex_Ativo As Boolean
        Public Shared mxIntegraPlom_Ativo As Boolean
        Public Shared mxIntegraUploadEConnex_Ativo As Boolean
        Public Shared mxPrintServer_Ativo As Boolean
    End Class
End Namespace
