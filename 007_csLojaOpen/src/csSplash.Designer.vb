<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class csSplash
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(csSplash))
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.lbAtuMessage = New System.Windows.Forms.Label()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackgroundImage = CType(resources.GetObject("pnlBackGround.BackgroundImage"), System.Drawing.Image)
        Me.pnlBackGround.Controls.Add(Me.lbAtuMessage)
        Me.pnlBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(680, 400)
        Me.pnlBackGround.TabIndex = 2
        '
        'lbAtuMessage
        '
        Me.lbAtuMessage.BackColor = System.Drawing.Color.Transparent
        Me.lbAtuMessage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbAtuMessage.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAtuMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.lbAtuMessage.Location = New System.Drawing.Point(0, 379)
        Me.lbAtuMessage.Name = "lbAtuMessage"
        Me.lbAtuMessage.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lbAtuMessage.Size = New System.Drawing.Size(680, 21)
        Me.lbAtuMessage.TabIndex = 2
        Me.lbAtuMessage.Text = "Aguarde ..."
        '
        'csSplash
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(680, 400)
        Me.Controls.Add(Me.pnlBackGround)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "csSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "csSplash"
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents lbAtuMessage As Label
    Private WithEvents pnlBackGround As Panel
End Class
