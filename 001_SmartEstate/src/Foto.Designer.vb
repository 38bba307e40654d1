<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Foto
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
        Me.flowPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.immobiliTA = New SmartEstate.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
        Me.smartDS = New SmartEstate.SmartEstateDataSet
        CType(Me.smartDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'flowPanel
        '
        Me.flowPanel.AutoSize = True
        Me.flowPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPanel.Location = New System.Drawing.Point(0, 0)
        Me.flowPanel.Name = "flowPanel"
        Me.flowPanel.Size = New System.Drawing.Size(541, 406)
        Me.flowPanel.TabIndex = 0
        '
        'immobiliTA
        '
        Me.immobiliTA.ClearBeforeFill = True
        '
        'smartDS
        '
        Me.smartDS.DataSetName = "SmartEstateDataSet"
        Me.smartDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Foto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(541, 406)
        Me.Controls.Add(Me.flowPanel)
        Me.Name = "Foto"
        Me.Text = "Foto"
        CType(Me.smartDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents flowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents immobiliTA As SmartEstate.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
    Friend WithEvents smartDS As SmartEstate.SmartEstateDataSet
End Class
