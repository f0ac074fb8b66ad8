''' <summary>
''' Define a pasta do ambiente de trabalho padrão, ou do ambiente nomeado (AnotherWorkSpace).
''' OK grava a pasta e gera os atalhos; Cancel (ou fechar) não altera nada.
''' </summary>
Public Class csDefineWorkSpace

    ''' <summary>
    ''' Nome do ambiente de trabalho; vazio define o padrão
    ''' </summary>
    Public Property AnotherWorkSpace As String

    Private Sub csDefineWorkSpace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = csFuncoes.SISTEMA & " - Ambiente de trabalho " & If(String.IsNullOrEmpty(Me.AnotherWorkSpace), "padrão", Me.AnotherWorkSpace)
        Me.txtPath.Text = csFuncoes.GetPathWorkSpace(Me.AnotherWorkSpace)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If String.IsNullOrWhiteSpace(Me.txtPath.Text) Then
            csFuncoes.MsgDlg("Informe a pasta do ambiente de trabalho.", MsgBoxStyle.Exclamation)
            Return
        End If

        If csFuncoes.ConfigureWorkSpace(Me.txtPath.Text.Trim, Me.AnotherWorkSpace) Then
            ' Os atalhos abrem o launcher com o nome do ambiente como argumento.
            csFuncoes.GenerateShortCut(Me.AnotherWorkSpace)
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
