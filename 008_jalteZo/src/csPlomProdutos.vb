Imports maxUtilitarios.Componentes.Configuracoes

''' <summary>
''' The Plom products panel that frmMain creates, starts and stops beside csPlom. Nothing in the
''' code describes work of its own, so it only shows the state of the Plom integration.
''' </summary>
Public Class csPlomProdutos

    Private cHeader As String = "Plom Produtos"
    Private oPP As csPanelService

    Sub New(ByVal Owner As Control)
        Owner.Margin = New Padding(10, 10, 0, 0)
        oPP = New csPanelService
        With oPP
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
        End With
        Owner.Controls.Add(oPP)
    End Sub

    Public Sub IniciaProcesso()
        oPP.mxHeader = cHeader & " - " & If(maxSTD.mxIntegraPlom_Ativo, "Ativo", "Parado")
        oPP.pnService.TitleStyle.ForeColor.Color = If(maxSTD.mxIntegraPlom_Ativo, Color.Black, Color.DarkRed)
    End Sub

    Public Sub EncerraProcesso(Optional ByVal lGrava As Boolean = False)
        If lGrava Then maxSTD.mxIntegraPlom_Ativo = False
        oPP.mxHeader = cHeader & " - Parado"
        oPP.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
    End Sub

End Class
