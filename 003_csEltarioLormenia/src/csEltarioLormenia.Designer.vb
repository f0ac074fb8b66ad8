<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class csEltarioLormenia
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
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

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(csEltarioLormenia))
      Me.edPathArq = New System.Windows.Forms.TextBox()
      Me.lbPathArq = New System.Windows.Forms.Label()
      Me.btExpTodos = New System.Windows.Forms.Button()
      Me.pbProcess = New DevComponents.DotNetBar.Controls.ProgressBarX()
      Me.niExporta = New System.Windows.Forms.NotifyIcon(Me.components)
      Me.tmrExporta = New System.Windows.Forms.Timer(Me.components)
      Me.lbCodFabr = New System.Windows.Forms.Label()
      Me.edCodFabr = New System.Windows.Forms.TextBox()
      Me.lbDataFim = New System.Windows.Forms.Label()
      Me.edDataFim = New System.Windows.Forms.DateTimePicker()
      Me.btRelTotais = New System.Windows.Forms.Button()
      Me.pnLogoTop = New csPanelLogo()
      Me.lbDataIni = New System.Windows.Forms.Label()
      Me.edDataIni = New System.Windows.Forms.DateTimePicker()
      Me.SuspendLayout
      '
      'edPathArq
      '
      Me.edPathArq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.edPathArq.Location = New System.Drawing.Point(222, 227)
      Me.edPathArq.Name = "edPathArq"
      Me.edPathArq.Size = New System.Drawing.Size(406, 20)
      Me.edPathArq.TabIndex = 5
      '
      'lbPathArq
      '
      Me.lbPathArq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.lbPathArq.AutoSize = true
      Me.lbPathArq.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
      Me.lbPathArq.Location = New System.Drawing.Point(10, 229)
      Me.lbPathArq.Name = "lbPathArq"
      Me.lbPathArq.Size = New System.Drawing.Size(202, 17)
      Me.lbPathArq.TabIndex = 14
      Me.lbPathArq.Text = "Pasta para geração dos arquivos"
      '
      'btExpTodos
      '
      Me.btExpTodos.Font = New System.Drawing.Font("Segoe UI", 9!)
      Me.btExpTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btExpTodos.Location = New System.Drawing.Point(10, 90)
      Me.btExpTodos.Name = "btExpTodos"
      Me.btExpTodos.Size = New System.Drawing.Size(140, 38)
      Me.btExpTodos.TabIndex = 0
      Me.btExpTodos.Text = "Exportar arquivos  "
      Me.btExpTodos.UseVisualStyleBackColor = true
      '
      'pbProcess
      '
      '
      '
      '
      Me.pbProcess.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.pbProcess.Dock = System.Windows.Forms.DockStyle.Bottom
      Me.pbProcess.Location = New System.Drawing.Point(0, 264)
      Me.pbProcess.Name = "pbProcess"
      Me.pbProcess.Size = New System.Drawing.Size(640, 23)
      Me.pbProcess.TabIndex = 19
      Me.pbProcess.TextVisible = true
      '
      'niExporta
      '
      Me.niExporta.Icon = CType(resources.GetObject("niExporta.Icon"),System.Drawing.Icon)
      Me.niExporta.Text = "NotifyIcon1"
      '
      'tmrExporta
      '
      Me.tmrExporta.Interval = 10000
      '
      'lbCodFabr
      '
      Me.lbCodFabr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.lbCodFabr.AutoSize = true
      Me.lbCodFabr.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
      Me.lbCodFabr.Location = New System.Drawing.Point(10, 201)
      Me.lbCodFabr.Name = "lbCodFabr"
      Me.lbCodFabr.Size = New System.Drawing.Size(171, 17)
      Me.lbCodFabr.TabIndex = 53
      Me.lbCodFabr.Text = "Código do fabricante LORMENIA"
      '
      'edCodFabr
      '
      Me.edCodFabr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.edCodFabr.Location = New System.Drawing.Point(222, 199)
      Me.edCodFabr.Name = "edCodFabr"
      Me.edCodFabr.Size = New System.Drawing.Size(406, 20)
      Me.edCodFabr.TabIndex = 4
      '
      'lbDataFim
      '
      Me.lbDataFim.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.lbDataFim.AutoSize = true
      Me.lbDataFim.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
      Me.lbDataFim.Location = New System.Drawing.Point(10, 173)
      Me.lbDataFim.Name = "lbDataFim"
      Me.lbDataFim.Size = New System.Drawing.Size(164, 17)
      Me.lbDataFim.TabIndex = 56
      Me.lbDataFim.Text = "Data final dos movimentos"
      '
      'edDataFim
      '
      Me.edDataFim.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.edDataFim.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
      Me.edDataFim.Location = New System.Drawing.Point(222, 171)
      Me.edDataFim.Name = "edDataFim"
      Me.edDataFim.Size = New System.Drawing.Size(110, 20)
      Me.edDataFim.TabIndex = 3
      '
      'btRelTotais
      '
      Me.btRelTotais.Font = New System.Drawing.Font("Segoe UI", 9!)
      Me.btRelTotais.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btRelTotais.Location = New System.Drawing.Point(156, 90)
      Me.btRelTotais.Name = "btRelTotais"
      Me.btRelTotais.Size = New System.Drawing.Size(140, 38)
      Me.btRelTotais.TabIndex = 1
      Me.btRelTotais.Text = "Total de movimentos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "no período"
      Me.btRelTotais.UseVisualStyleBackColor = true
      '
      'pnLogoTop
      '
      Me.pnLogoTop.Dock = System.Windows.Forms.DockStyle.Top
      Me.pnLogoTop.Location = New System.Drawing.Point(0, 0)
      Me.pnLogoTop.Name = "pnLogoTop"
      Me.pnLogoTop.Size = New System.Drawing.Size(640, 73)
      Me.pnLogoTop.TabIndex = 57
      '
      'lbDataIni
      '
      Me.lbDataIni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.lbDataIni.AutoSize = true
      Me.lbDataIni.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
      Me.lbDataIni.Location = New System.Drawing.Point(10, 145)
      Me.lbDataIni.Name = "lbDataIni"
      Me.lbDataIni.Size = New System.Drawing.Size(172, 17)
      Me.lbDataIni.TabIndex = 58
      Me.lbDataIni.Text = "Data inicial dos movimentos"
      '
      'edDataIni
      '
      Me.edDataIni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
      Me.edDataIni.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
      Me.edDataIni.Location = New System.Drawing.Point(222, 143)
      Me.edDataIni.Name = "edDataIni"
      Me.edDataIni.Size = New System.Drawing.Size(110, 20)
      Me.edDataIni.TabIndex = 59
      '
      'csEltarioLormenia
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.SystemColors.Control
      Me.ClientSize = New System.Drawing.Size(640, 287)
      Me.Controls.Add(Me.pnLogoTop)
      Me.Controls.Add(Me.btRelTotais)
      Me.Controls.Add(Me.edDataIni)
      Me.Controls.Add(Me.lbDataIni)
      Me.Controls.Add(Me.edDataFim)
      Me.Controls.Add(Me.lbDataFim)
      Me.Controls.Add(Me.edCodFabr)
      Me.Controls.Add(Me.lbCodFabr)
      Me.Controls.Add(Me.pbProcess)
      Me.Controls.Add(Me.btExpTodos)
      Me.Controls.Add(Me.edPathArq)
      Me.Controls.Add(Me.lbPathArq)
      Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
      Me.MaximizeBox = false
      Me.Name = "csEltarioLormenia"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Integração ELTARIO (LORMENIA)"
      Me.ResumeLayout(false)
      Me.PerformLayout

   End Sub

   Friend WithEvents edPathArq As Windows.Forms.TextBox
   Friend WithEvents lbPathArq As Windows.Forms.Label
   Friend WithEvents btExpTodos          As System.Windows.Forms.Button
   Friend WithEvents pbProcess As DevComponents.DotNetBar.Controls.ProgressBarX
   Friend WithEvents niExporta As System.Windows.Forms.NotifyIcon
   Friend WithEvents tmrExporta As System.Windows.Forms.Timer
   Friend WithEvents lbCodFabr As Windows.Forms.Label
   Friend WithEvents edCodFabr As Windows.Forms.TextBox
   Friend WithEvents lbDataFim As Windows.Forms.Label
   Friend WithEvents edDataFim As Windows.Forms.DateTimePicker
   Friend WithEvents btRelTotais As Windows.Forms.Button
   Friend WithEvents pnLogoTop As csPanelLogo
   Friend WithEvents lbDataIni As Windows.Forms.Label
   Friend WithEvents edDataIni As Windows.Forms.DateTimePicker
End Class
