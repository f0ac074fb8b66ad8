<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class csRelTotais
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(csRelTotais))
        Me.gvTotais = New System.Windows.Forms.DataGridView()
        Me.edDatFim = New System.Windows.Forms.DateTimePicker()
        Me.lbDatFim = New System.Windows.Forms.Label()
        Me.edDatIni = New System.Windows.Forms.DateTimePicker()
        Me.lbDatIni = New System.Windows.Forms.Label()
        Me.btConfirma = New System.Windows.Forms.Button()
        Me.lbStatus = New System.Windows.Forms.Label()
        Me.pnLogoTop = New csPanelLogo()
        CType(Me.gvTotais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvTotais
        '
        Me.gvTotais.AllowUserToAddRows = False
        Me.gvTotais.AllowUserToDeleteRows = False
        Me.gvTotais.AllowUserToResizeColumns = False
        Me.gvTotais.AllowUserToResizeRows = False
        Me.gvTotais.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.gvTotais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gvTotais.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvTotais.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gvTotais.ColumnHeadersHeight = 30
        Me.gvTotais.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gvTotais.DefaultCellStyle = DataGridViewCellStyle2
        Me.gvTotais.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gvTotais.Location = New System.Drawing.Point(0, 153)
        Me.gvTotais.Name = "gvTotais"
        Me.gvTotais.ReadOnly = True
        Me.gvTotais.RowHeadersVisible = False
        Me.gvTotais.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gvTotais.ShowEditingIcon = False
        Me.gvTotais.Size = New System.Drawing.Size(640, 200)
        Me.gvTotais.TabIndex = 0
        Me.gvTotais.Visible = False
        '
        'edDatFim
        '
        Me.edDatFim.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.edDatFim.Location = New System.Drawing.Point(190, 120)
        Me.edDatFim.Name = "edDatFim"
        Me.edDatFim.Size = New System.Drawing.Size(110, 20)
        Me.edDatFim.TabIndex = 1
        '
        'lbDatFim
        '
        Me.lbDatFim.AutoSize = True
        Me.lbDatFim.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDatFim.Location = New System.Drawing.Point(10, 120)
        Me.lbDatFim.Name = "lbDatFim"
        Me.lbDatFim.Size = New System.Drawing.Size(164, 17)
        Me.lbDatFim.TabIndex = 58
        Me.lbDatFim.Text = "Data final dos movimentos"
        '
        'edDatIni
        '
        Me.edDatIni.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.edDatIni.Location = New System.Drawing.Point(190, 90)
        Me.edDatIni.Name = "edDatIni"
        Me.edDatIni.Size = New System.Drawing.Size(110, 20)
        Me.edDatIni.TabIndex = 0
        '
        'lbDatIni
        '
        Me.lbDatIni.AutoSize = True
        Me.lbDatIni.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDatIni.Location = New System.Drawing.Point(10, 90)
        Me.lbDatIni.Name = "lbDatIni"
        Me.lbDatIni.Size = New System.Drawing.Size(172, 17)
        Me.lbDatIni.TabIndex = 60
        Me.lbDatIni.Text = "Data inicial dos movimentos"
        '
        'btConfirma
        '
        Me.btConfirma.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btConfirma.Location = New System.Drawing.Point(320, 102)
        Me.btConfirma.Name = "btConfirma"
        Me.btConfirma.Size = New System.Drawing.Size(140, 38)
        Me.btConfirma.TabIndex = 2
        Me.btConfirma.Text = "Gerar relação"
        Me.btConfirma.UseVisualStyleBackColor = True
        '
        'lbStatus
        '
        Me.lbStatus.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStatus.Location = New System.Drawing.Point(3, 225)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Padding = New System.Windows.Forms.Padding(200, 2, 0, 0)
        Me.lbStatus.Size = New System.Drawing.Size(634, 25)
        Me.lbStatus.TabIndex = 62
        Me.lbStatus.Text = "Aguarde, verificando movimentos..."
        Me.lbStatus.Visible = False
        '
        'pnLogoTop
        '
        Me.pnLogoTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLogoTop.Location = New System.Drawing.Point(0, 0)
        Me.pnLogoTop.Name = "pnLogoTop"
        Me.pnLogoTop.Size = New System.Drawing.Size(640, 73)
        Me.pnLogoTop.TabIndex = 63
        '
        'csRelTotais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 353)
        Me.Controls.Add(Me.pnLogoTop)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.btConfirma)
        Me.Controls.Add(Me.edDatIni)
        Me.Controls.Add(Me.lbDatIni)
        Me.Controls.Add(Me.edDatFim)
        Me.Controls.Add(Me.lbDatFim)
        Me.Controls.Add(Me.gvTotais)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "csRelTotais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Total de movimentos no período"
        CType(Me.gvTotais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gvTotais As System.Windows.Forms.DataGridView
    Friend WithEvents edDatFim As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbDatFim As System.Windows.Forms.Label
    Friend WithEvents edDatIni As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbDatIni As System.Windows.Forms.Label
    Friend WithEvents btConfirma As System.Windows.Forms.Button
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents pnLogoTop As csPanelLogo
End Class
