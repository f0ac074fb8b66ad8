<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tmImprimir = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.pnItens = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Cmb_Impressoras = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ExpandableSplitter1 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.tmSocket = New System.Windows.Forms.Timer(Me.components)
        Me.bwSocket = New System.ComponentModel.BackgroundWorker()
        Me.tmChecaImpressao = New System.Windows.Forms.Timer(Me.components)
        Me.tmImpressaoConta = New System.Windows.Forms.Timer(Me.components)
        Me.bwImpressaoConta = New System.ComponentModel.BackgroundWorker()
        Me.bwChecaImpressao = New System.ComponentModel.BackgroundWorker()
        Me.pnItens.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmImprimir
        '
        Me.tmImprimir.Interval = 500
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "Servidor de impressão" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cysania Menu"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Servidor de impressão" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cysania Menu"
        Me.NotifyIcon1.Visible = True
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(0, 83)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(396, 86)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "0 documentos na fila de impressão"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX2.WordWrap = True
        '
        'pnItens
        '
        Me.pnItens.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnItens.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnItens.Controls.Add(Me.Cmb_Impressoras)
        Me.pnItens.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnItens.ExpandButtonVisible = False
        Me.pnItens.Location = New System.Drawing.Point(0, 0)
        Me.pnItens.Name = "pnItens"
        Me.pnItens.Size = New System.Drawing.Size(396, 77)
        '
        '
        '
        Me.pnItens.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnItens.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.pnItens.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnItens.Style.ForeColor.Color = System.Drawing.Color.White
        Me.pnItens.Style.GradientAngle = 90
        Me.pnItens.TabIndex = 8
        Me.pnItens.TitleHeight = 40
        Me.pnItens.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.pnItens.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnItens.TitleStyle.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.pnItens.TitleStyle.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.pnItens.TitleStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.pnItens.TitleStyle.GradientAngle = 90
        Me.pnItens.TitleStyle.MarginLeft = 10
        Me.pnItens.TitleText = "IMPRESSORA"
        Me.pnItens.Visible = False
        '
        'Cmb_Impressoras
        '
        Me.Cmb_Impressoras.DisplayMember = "Text"
        Me.Cmb_Impressoras.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_Impressoras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Impressoras.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Impressoras.FormattingEnabled = True
        Me.Cmb_Impressoras.ItemHeight = 20
        Me.Cmb_Impressoras.Location = New System.Drawing.Point(12, 37)
        Me.Cmb_Impressoras.Name = "Cmb_Impressoras"
        Me.Cmb_Impressoras.PreventEnterBeep = True
        Me.Cmb_Impressoras.Size = New System.Drawing.Size(372, 26)
        Me.Cmb_Impressoras.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Cmb_Impressoras.TabIndex = 1
        '
        'ExpandableSplitter1
        '
        Me.ExpandableSplitter1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ExpandableSplitter1.BackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.None
        Me.ExpandableSplitter1.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.None
        Me.ExpandableSplitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ExpandableSplitter1.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.ExpandableSplitter1.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.MenuBackground
        Me.ExpandableSplitter1.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.None
        Me.ExpandableSplitter1.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemCheckedBackground
        Me.ExpandableSplitter1.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.ExpandableSplitter1.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.MenuBackground
        Me.ExpandableSplitter1.Location = New System.Drawing.Point(0, 77)
        Me.ExpandableSplitter1.Name = "ExpandableSplitter1"
        Me.ExpandableSplitter1.Size = New System.Drawing.Size(396, 6)
        Me.ExpandableSplitter1.Style = DevComponents.DotNetBar.eSplitterStyle.Mozilla
        Me.ExpandableSplitter1.TabIndex = 9
        Me.ExpandableSplitter1.TabStop = False
        Me.ExpandableSplitter1.Visible = False
        '
        'tmSocket
        '
        Me.tmSocket.Interval = 10000
        '
        'bwSocket
        '
        '
        'tmChecaImpressao
        '
        Me.tmChecaImpressao.Interval = 1000
        '
        'tmImpressaoConta
        '
        Me.tmImpressaoConta.Interval = 1000
        '
        'bwImpressaoConta
        '
        '
        'bwChecaImpressao
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 169)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.ExpandableSplitter1)
        Me.Controls.Add(Me.pnItens)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servidor de impressão Cysania Menu"
        Me.TopMost = True
        Me.pnItens.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tmImprimir As Timer
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents pnItens As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents Cmb_Impressoras As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents tmSocket As System.Windows.Forms.Timer
    Friend WithEvents bwSocket As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmChecaImpressao As System.Windows.Forms.Timer
    Friend WithEvents tmImpressaoConta As System.Windows.Forms.Timer
    Friend WithEvents bwImpressaoConta As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwChecaImpressao As System.ComponentModel.BackgroundWorker

End Class
