<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.menuPrincipale = New System.Windows.Forms.MenuStrip
        Me.AgentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImmobiliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.stripFinestraCorrente = New System.Windows.Forms.StatusStrip
        Me.menuPrincipale.SuspendLayout()
        Me.SuspendLayout()
        '
        'menuPrincipale
        '
        Me.menuPrincipale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgentiToolStripMenuItem, Me.ClientiToolStripMenuItem, Me.ImmobiliToolStripMenuItem, Me.FotoToolStripMenuItem})
        Me.menuPrincipale.Location = New System.Drawing.Point(0, 0)
        Me.menuPrincipale.Name = "menuPrincipale"
        Me.menuPrincipale.Size = New System.Drawing.Size(800, 24)
        Me.menuPrincipale.TabIndex = 0
        '
        'AgentiToolStripMenuItem
        '
        Me.AgentiToolStripMenuItem.Name = "AgentiToolStripMenuItem"
        Me.AgentiToolStripMenuItem.Text = "Agenti"
        '
        'ClientiToolStripMenuItem
        '
        Me.ClientiToolStripMenuItem.Name = "ClientiToolStripMenuItem"
        Me.ClientiToolStripMenuItem.Text = "Clienti"
        '
        'ImmobiliToolStripMenuItem
        '
        Me.ImmobiliToolStripMenuItem.Name = "ImmobiliToolStripMenuItem"
        Me.ImmobiliToolStripMenuItem.Text = "Immobili"
        '
        'FotoToolStripMenuItem
        '
        Me.FotoToolStripMenuItem.Name = "FotoToolStripMenuItem"
        Me.FotoToolStripMenuItem.Text = "Foto"
        '
        'stripFinestraCorrente
        '
        Me.stripFinestraCorrente.Location = New System.Drawing.Point(0, 578)
        Me.stripFinestraCorrente.Name = "stripFinestraCorrente"
        Me.stripFinestraCorrente.Size = New System.Drawing.Size(800, 22)
        Me.stripFinestraCorrente.TabIndex = 1
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.stripFinestraCorrente)
        Me.Controls.Add(Me.menuPrincipale)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.menuPrincipale
        Me.Name = "Main"
        Me.Text = "SmartEstate"
        Me.menuPrincipale.ResumeLayout(False)
        Me.menuPrincipale.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menuPrincipale As System.Windows.Forms.MenuStrip
    Friend WithEvents AgentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImmobiliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stripFinestraCorrente As System.Windows.Forms.StatusStrip
End Class
