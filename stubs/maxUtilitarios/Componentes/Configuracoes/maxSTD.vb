' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxSTD (the maker's framework): the system's
' constants and flags. The flags read INI section [ModoSistema] (ModoTeste, Restaurante, AutoPecas,
' Cliente, Conexao, USA_*); the services' *_Ativo switches start as the INI's [ModoSistema] <name>=S
' (e.g. mxWhatsApp_Ativo=S) and are then kept in memory.
Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxSTD
        Public Const SISTEMA As String = "Control Shop"
        Public Const CS_SENHA As String = "erp"

        Public Shared ReadOnly Property lModoTeste As Boolean
            Get
                Return Flag("ModoTeste")
            End Get
        End Property

        Public Shared ReadOnly Property lRestaurante As Boolean
            Get
                Return Flag("Restaurante")
            End Get
        End Property

        Public Shared ReadOnly Property lAutoPecas As Boolean
            Get
                Return Flag("AutoPecas")
            End Get
        End Property

        Public Shared ReadOnly Property CLIENTE As String
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "Cliente", "")
            End Get
        End Property

        Public Shared mxIntegraUploadECommerce_Ativo As Boolean = Flag("mxIntegraUploadECommerce_Ativo")
        Public Shared mxIntegraReplicacao_Ativo As Boolean = Flag("mxIntegraReplicacao_Ativo")
        Public Shared mxIntegraPagueMax_Ativo As Boolean = Flag("mxIntegraPagueMax_Ativo")
        Public Shared mxIntegraNotouMe_Ativo As Boolean = Flag("mxIntegraNotouMe_Ativo")
        Public Shared mxIntegraDownLoadEConnex_Ativo As Boolean = Flag("mxIntegraDownLoadEConnex_Ativo")
        Public Shared mxIntegraDownLoadECommerce_Ativo As Boolean = Flag("mxIntegraDownLoadECommerce_Ativo")
        Public Shared mxProcessaOrcamento_Ativo As Boolean = Flag("mxProcessaOrcamento_Ativo")
        Public Shared mxIntegraAccount_Ativo As Boolean = Flag("mxIntegraAccount_Ativo")
        Public Shared mxWhatsApp_Ativo As Boolean = Flag("mxWhatsApp_Ativo")
        Public Shared mxIntegraIFood_Ativo As Boolean = Flag("mxIntegraIFood_Ativo")
        Public Shared mxIntegraUploadNfEConnex_Ativo As Boolean = Flag("mxIntegraUploadNfEConnex_Ativo")
        Public Shared mxIntegraPlom_Ativo As Boolean = Flag("mxIntegraPlom_Ativo")
        Public Shared mxIntegraUploadEConnex_Ativo As Boolean = Flag("mxIntegraUploadEConnex_Ativo")
        Public Shared mxPrintServer_Ativo As Boolean = Flag("mxPrintServer_Ativo")

        Private Shared Function Flag(cKey As String) As Boolean
            Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", cKey, "N") = "S"
        End Function

        ''' <summary>The connection mode: INI [ModoSistema] Conexao = MASTER or ONLINE.</summary>
        Public Shared ReadOnly Property CNX_MASTER As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "Conexao", "").ToUpper = "MASTER"
            End Get
        End Property

        Public Shared ReadOnly Property CNX_ONLINE As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "Conexao", "").ToUpper = "ONLINE"
            End Get
        End Property

        ''' <summary>The modules in use: INI [ModoSistema] USA_IFOOD=S and so on (read at each call).</summary>
        Public Shared Function USA_IFOOD() As Boolean
            Return Flag("USA_IFOOD")
        End Function
        Public Shared Function USA_ECOMMERCE() As Boolean
            Return Flag("USA_ECOMMERCE")
        End Function
        Public Shared Function USA_ECONNEX() As Boolean
            Return Flag("USA_ECONNEX")
        End Function
        Public Shared Function USA_PLOM() As Boolean
            Return Flag("USA_PLOM")
        End Function
        Public Shared Function USA_NOTOUME() As Boolean
            Return Flag("USA_NOTOUME")
        End Function
        Public Shared Function USA_PAGUEMAX() As Boolean
            Return Flag("USA_PAGUEMAX")
        End Function
        Public Shared Function USA_ACCOUNT() As Boolean
            Return Flag("USA_ACCOUNT")
        End Function
        Public Shared Function USA_REPLICACAO() As Boolean
            Return Flag("USA_REPLICACAO")
        End Function
    End Class
End Namespace
