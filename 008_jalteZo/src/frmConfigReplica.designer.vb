<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigReplica
    Inherits DevComponents.DotNetBar.Office2007Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.edEnderecoIp = New DevComponents.Editors.IpAddressInput
        Me.edNomeBanco = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.edNumeroPorta = New DevComponents.Editors.IntegerInput
        Me.btnConfirma = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        CType(Me.edEnderecoIp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNumeroPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(82, 19)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(63, 15)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Endereço IP"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(60, 43)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(85, 15)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "Número da porta"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(17, 67)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(128, 15)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Nome do banco de dados"
        '
        'edEnderecoIp
        '
        Me.edEnderecoIp.AutoOverwrite = True
        '
        '
        '
        Me.edEnderecoIp.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.edEnderecoIp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.edEnderecoIp.Location = New System.Drawing.Point(155, 16)
        Me.edEnderecoIp.Name = "edEnderecoIp"
        Me.edEnderecoIp.Size = New System.Drawing.Size(80, 20)
        Me.edEnderecoIp.TabIndex = 0
        '
        'edNomeBanco
        '
        '
        '
        '
        Me.edNomeBanco.Border.Class = "TextBoxBorder"
        Me.edNomeBanco.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.edNomeBanco.Location = New System.Drawing.Point(155, 64)
        Me.edNomeBanco.Name = "edNomeBanco"
        Me.edNomeBanco.PreventEnterBeep = True
        Me.edNomeBanco.Size = New System.Drawing.Size(266, 20)
        Me.edNomeBanco.TabIndex = 2
        '
        'edNumeroPorta
        '
        '
        '
        '
        Me.edNumeroPorta.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.edNumeroPorta.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.edNumeroPorta.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.edNumeroPorta.Location = New System.Drawing.Point(155, 40)
        Me.edNumeroPorta.Name = "edNumeroPorta"
        Me.edNumeroPorta.ShowUpDown = True
        Me.edNumeroPorta.Size = New System.Drawing.Size(80, 20)
        Me.edNumeroPorta.TabIndex = 1
        '
        'btnConfirma
        '
        Me.btnConfirma.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnConfirma.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnConfirma.Location = New System.Drawing.Point(131, 106)
        Me.btnConfirma.Name = "btnConfirma"
        Me.btnConfirma.Size = New System.Drawing.Size(71, 21)
        Me.btnConfirma.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnConfirma.TabIndex = 3
        Me.btnConfirma.Text = "&Confirmar"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX2.Location = New System.Drawing.Point(235, 106)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(71, 21)
        Me.ButtonX2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 4
        Me.ButtonX2.Text = "C&ancelar"
        '
        'frmConfigReplica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 137)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.btnConfirma)
        Me.Controls.Add(Me.edNumeroPorta)
        Me.Controls.Add(Me.edNomeBanco)
        Me.Controls.Add(Me.edEnderecoIp)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfigReplica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configurações de replicação de dados"
        CType(Me.edEnderecoIp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edNumeroPorta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents edEnderecoIp As DevComponents.Editors.IpAddressInput
    Friend WithEvents edNomeBanco As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents edNumeroPorta As DevComponents.Editors.IntegerInput
    Friend WithEvents btnConfirma As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
