' Edits the replication destination address, database name and port: load fills the fields from
' maxCFG, and confirm validates them, saves them and closes with DialogResult OK, while ButtonX2
' closes without saving.
Imports System.Windows.Forms
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Extensoes
Public Class frmConfigReplica

    Private Sub frmConfigReplica_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Destino para replicação"
        edEnderecoIp.Focus()
        CarregaCfg()
    End Sub

    Protected Sub btnConfirma_Click(sender As System.Object, e As System.EventArgs) Handles btnConfirma.Click
        If maxValid.Empty(edEnderecoIp.Text) OrElse _
            maxValid.Empty(edNomeBanco.Text) OrElse _
            maxValid.Empty(edNumeroPorta.Value) Then

            ' Returning here saves nothing and leaves the dialog open, so the user can correct the
            ' empty field.
            maxFuncoes.ShowMsg("Informações inválidas.", False)
            Return
        End If

        SaveCfg()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    Private Sub CarregaCfg()
        ' The address field is only overwritten when the stored value is non-blank after trimming,
        ' so a blank setting keeps the field's existing value.
        If Not maxValid.Empty(maxCFG.CFIRENCTR.Trim) Then
            edEnderecoIp.Value = maxCFG.CFIRENCTR
        End If
        edNomeBanco.Text = maxCFG.CFIRBDCTR
        edNumeroPorta.Value = maxCFG.CFIRPOCTR
    End Sub

    Private Sub SaveCfg()
        ' The three WriteCfg calls must stay between BeginWrite_CFG and EndWrite_CFG.
        mxCFG.BeginWrite_CFG("")
        maxCFG.WriteCfg("REN", edEnderecoIp.Value, Nothing)
        maxCFG.WriteCfg("RBD", edNomeBanco.Text, Nothing)
        maxCFG.WriteCfg("RPO", edNumeroPorta.Value, Nothing)
        mxCFG.EndWrite_CFG(False)
    End Sub
End Class
