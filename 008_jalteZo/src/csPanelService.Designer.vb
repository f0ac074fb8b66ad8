<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class csPanelService
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnService = New DevComponents.DotNetBar.ExpandablePanel()
        Me.btToolBar = New DevComponents.DotNetBar.ButtonX()
        Me.btService = New DevComponents.DotNetBar.ButtonItem()
        Me.btConfig = New DevComponents.DotNetBar.ButtonItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.grService = New System.Windows.Forms.DataGridView()
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pnService.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnService
        '
        Me.pnService.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnService.Controls.Add(Me.btToolBar)
        Me.pnService.Controls.Add(Me.Panel1)
        Me.pnService.Controls.Add(Me.StatusStrip1)
        Me.pnService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnService.Location = New System.Drawing.Point(0, 0)
        Me.pnService.Margin = New System.Windows.Forms.Padding(10)
        Me.pnService.Name = "pnService"
        Me.pnService.Size = New System.Drawing.Size(395, 161)
        Me.pnService.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnService.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnService.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnService.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnService.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnService.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnService.Style.GradientAngle = 90
        Me.pnService.TabIndex = 5
        Me.pnService.TitleHeight = 40
        Me.pnService.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.pnService.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnService.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnService.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.pnService.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnService.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnService.TitleStyle.GradientAngle = 90
        Me.pnService.TitleText = "Plom Router"
        '
        'btToolBar
        '
        Me.btToolBar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btToolBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btToolBar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btToolBar.Location = New System.Drawing.Point(355, 8)
        Me.btToolBar.Name = "btToolBar"
        Me.btToolBar.Size = New System.Drawing.Size(35, 24)
        Me.btToolBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btToolBar.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btService, Me.btConfig})
        Me.btToolBar.Symbol = ChrW(61459)
        Me.btToolBar.TabIndex = 9
        '
        'btService
        '
        Me.btService.GlobalItem = False
        Me.btService.Name = "btService"
        Me.btService.Text = "Ativar"
        '
        'btConfig
        '
        Me.btConfig.GlobalItem = False
        Me.btConfig.Name = "btConfig"
        Me.btConfig.Text = "Configurações"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.grService)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(395, 99)
        Me.Panel1.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(5, 5)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(385, 89)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.WordWrap = False
        '
        'grService
        '
        Me.grService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grService.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.des})
        Me.grService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grService.Location = New System.Drawing.Point(5, 5)
        Me.grService.Name = "grService"
        Me.grService.Size = New System.Drawing.Size(385, 89)
        Me.grService.TabIndex = 7
        '
        'des
        '
        Me.des.HeaderText = "des"
        Me.des.Name = "des"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 139)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(395, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'csPanelService
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnService)
        Me.Name = "csPanelService"
        Me.Size = New System.Drawing.Size(395, 161)
        Me.pnService.ResumeLayout(False)
        Me.pnService.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnService As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grService As System.Windows.Forms.DataGridView
    Friend WithEvents btToolBar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btService As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btConfig As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
