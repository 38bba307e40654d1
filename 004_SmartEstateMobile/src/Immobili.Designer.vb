<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Immobili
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.IdImmobileLabel = New System.Windows.Forms.Label
        Me.IdAgenziaLabel = New System.Windows.Forms.Label
        Me.CodiceImmobileLabel = New System.Windows.Forms.Label
        Me.IndirizzoLabel = New System.Windows.Forms.Label
        Me.CAPLabel = New System.Windows.Forms.Label
        Me.ZonaLabel = New System.Windows.Forms.Label
        Me.CittaLabel = New System.Windows.Forms.Label
        Me.PrezzoMaxLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.SmartEstateDataSet = New SmartEstateMobile.SmartEstateDataSet
        Me.ImmobiliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImmobiliTableAdapter = New SmartEstateMobile.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
        Me.IdImmobileTextBox = New System.Windows.Forms.TextBox
        Me.IdAgenziaTextBox = New System.Windows.Forms.TextBox
        Me.CodiceImmobileTextBox = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.ZonaTextBox = New System.Windows.Forms.TextBox
        Me.CittaTextBox = New System.Windows.Forms.TextBox
        Me.PrezzoMaxTextBox = New System.Windows.Forms.TextBox
        Me.cmdPrec = New System.Windows.Forms.Button
        Me.cmdSuc = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'IdImmobileLabel
        '
        Me.IdImmobileLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IdImmobileLabel.Location = New System.Drawing.Point(6, 43)
        Me.IdImmobileLabel.Name = "IdImmobileLabel"
        Me.IdImmobileLabel.Size = New System.Drawing.Size(91, 14)
        Me.IdImmobileLabel.Text = "Id Immobile:"
        '
        'IdAgenziaLabel
        '
        Me.IdAgenziaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IdAgenziaLabel.Location = New System.Drawing.Point(7, 71)
        Me.IdAgenziaLabel.Name = "IdAgenziaLabel"
        Me.IdAgenziaLabel.Size = New System.Drawing.Size(83, 14)
        Me.IdAgenziaLabel.Text = "Id Agenzia:"
        '
        'CodiceImmobileLabel
        '
        Me.CodiceImmobileLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodiceImmobileLabel.Location = New System.Drawing.Point(6, 95)
        Me.CodiceImmobileLabel.Name = "CodiceImmobileLabel"
        Me.CodiceImmobileLabel.Size = New System.Drawing.Size(110, 18)
        Me.CodiceImmobileLabel.Text = "Codice Immobile"
        '
        'IndirizzoLabel
        '
        Me.IndirizzoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IndirizzoLabel.Location = New System.Drawing.Point(7, 126)
        Me.IndirizzoLabel.Name = "IndirizzoLabel"
        Me.IndirizzoLabel.Size = New System.Drawing.Size(70, 14)
        Me.IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        Me.CAPLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CAPLabel.Location = New System.Drawing.Point(7, 154)
        Me.CAPLabel.Name = "CAPLabel"
        Me.CAPLabel.Size = New System.Drawing.Size(56, 14)
        Me.CAPLabel.Text = "CAP:"
        '
        'ZonaLabel
        '
        Me.ZonaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ZonaLabel.Location = New System.Drawing.Point(7, 182)
        Me.ZonaLabel.Name = "ZonaLabel"
        Me.ZonaLabel.Size = New System.Drawing.Size(56, 14)
        Me.ZonaLabel.Text = "Zona:"
        '
        'CittaLabel
        '
        Me.CittaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CittaLabel.Location = New System.Drawing.Point(7, 209)
        Me.CittaLabel.Name = "CittaLabel"
        Me.CittaLabel.Size = New System.Drawing.Size(56, 14)
        Me.CittaLabel.Text = "Citta:"
        '
        'PrezzoMaxLabel
        '
        Me.PrezzoMaxLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PrezzoMaxLabel.Location = New System.Drawing.Point(7, 236)
        Me.PrezzoMaxLabel.Name = "PrezzoMaxLabel"
        Me.PrezzoMaxLabel.Size = New System.Drawing.Size(87, 14)
        Me.PrezzoMaxLabel.Text = "Prezzo Max:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem3)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem4)
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Exit"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Foto"
        '
        'MenuItem1
        '
        Me.MainMenu2.MenuItems.Add(Me.MenuItem1)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Application"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Sincronizza"
        '
        'SmartEstateDataSet
        '
        Me.SmartEstateDataSet.DataSetName = "SmartEstateDataSet"
        Me.SmartEstateDataSet.Prefix = ""
        Me.SmartEstateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImmobiliBindingSource
        '
        Me.ImmobiliBindingSource.DataMember = "Immobili"
        Me.ImmobiliBindingSource.DataSource = Me.SmartEstateDataSet
        '
        'ImmobiliTableAdapter
        '
        Me.ImmobiliTableAdapter.ClearBeforeFill = True
        '
        'IdImmobileTextBox
        '
        Me.IdImmobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "IdImmobile", True))
        Me.IdImmobileTextBox.Location = New System.Drawing.Point(117, 36)
        Me.IdImmobileTextBox.Name = "IdImmobileTextBox"
        Me.IdImmobileTextBox.Size = New System.Drawing.Size(107, 21)
        Me.IdImmobileTextBox.TabIndex = 1
        '
        'IdAgenziaTextBox
        '
        Me.IdAgenziaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "IdAgenzia", True))
        Me.IdAgenziaTextBox.Location = New System.Drawing.Point(117, 64)
        Me.IdAgenziaTextBox.Name = "IdAgenziaTextBox"
        Me.IdAgenziaTextBox.Size = New System.Drawing.Size(107, 21)
        Me.IdAgenziaTextBox.TabIndex = 3
        '
        'CodiceImmobileTextBox
        '
        Me.CodiceImmobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "CodiceImmobile", True))
        Me.CodiceImmobileTextBox.Location = New System.Drawing.Point(117, 92)
        Me.CodiceImmobileTextBox.Name = "CodiceImmobileTextBox"
        Me.CodiceImmobileTextBox.Size = New System.Drawing.Size(107, 21)
        Me.CodiceImmobileTextBox.TabIndex = 5
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(117, 119)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(107, 21)
        Me.IndirizzoTextBox.TabIndex = 15
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(117, 147)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(107, 21)
        Me.CAPTextBox.TabIndex = 17
        '
        'ZonaTextBox
        '
        Me.ZonaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Zona", True))
        Me.ZonaTextBox.Location = New System.Drawing.Point(117, 175)
        Me.ZonaTextBox.Name = "ZonaTextBox"
        Me.ZonaTextBox.Size = New System.Drawing.Size(107, 21)
        Me.ZonaTextBox.TabIndex = 19
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(117, 202)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(107, 21)
        Me.CittaTextBox.TabIndex = 21
        '
        'PrezzoMaxTextBox
        '
        Me.PrezzoMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImmobiliBindingSource, "PrezzoMax", True))
        Me.PrezzoMaxTextBox.Location = New System.Drawing.Point(117, 229)
        Me.PrezzoMaxTextBox.Name = "PrezzoMaxTextBox"
        Me.PrezzoMaxTextBox.Size = New System.Drawing.Size(107, 21)
        Me.PrezzoMaxTextBox.TabIndex = 25
        '
        'cmdPrec
        '
        Me.cmdPrec.Location = New System.Drawing.Point(7, 4)
        Me.cmdPrec.Name = "cmdPrec"
        Me.cmdPrec.Size = New System.Drawing.Size(28, 20)
        Me.cmdPrec.TabIndex = 26
        Me.cmdPrec.Text = "<"
        '
        'cmdSuc
        '
        Me.cmdSuc.Location = New System.Drawing.Point(41, 4)
        Me.cmdSuc.Name = "cmdSuc"
        Me.cmdSuc.Size = New System.Drawing.Size(27, 20)
        Me.cmdSuc.TabIndex = 27
        Me.cmdSuc.Text = ">"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(117, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 20)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Update"
        '
        'Immobili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdSuc)
        Me.Controls.Add(Me.cmdPrec)
        Me.Controls.Add(Me.IdImmobileLabel)
        Me.Controls.Add(Me.IdImmobileTextBox)
        Me.Controls.Add(Me.IdAgenziaLabel)
        Me.Controls.Add(Me.IdAgenziaTextBox)
        Me.Controls.Add(Me.CodiceImmobileLabel)
        Me.Controls.Add(Me.CodiceImmobileTextBox)
        Me.Controls.Add(Me.IndirizzoLabel)
        Me.Controls.Add(Me.IndirizzoTextBox)
        Me.Controls.Add(Me.CAPLabel)
        Me.Controls.Add(Me.CAPTextBox)
        Me.Controls.Add(Me.ZonaLabel)
        Me.Controls.Add(Me.ZonaTextBox)
        Me.Controls.Add(Me.CittaLabel)
        Me.Controls.Add(Me.CittaTextBox)
        Me.Controls.Add(Me.PrezzoMaxLabel)
        Me.Controls.Add(Me.PrezzoMaxTextBox)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "Immobili"
        Me.Text = "Main"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents SmartEstateDataSet As SmartEstateMobile.SmartEstateDataSet
    Friend WithEvents ImmobiliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImmobiliTableAdapter As SmartEstateMobile.SmartEstateDataSetTableAdapters.ImmobiliTableAdapter
    Friend WithEvents IdImmobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdAgenziaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceImmobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZonaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezzoMaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrec As System.Windows.Forms.Button
    Friend WithEvents cmdSuc As System.Windows.Forms.Button
    Friend WithEvents IdImmobileLabel As System.Windows.Forms.Label
    Friend WithEvents IdAgenziaLabel As System.Windows.Forms.Label
    Friend WithEvents CodiceImmobileLabel As System.Windows.Forms.Label
    Friend WithEvents IndirizzoLabel As System.Windows.Forms.Label
    Friend WithEvents CAPLabel As System.Windows.Forms.Label
    Friend WithEvents ZonaLabel As System.Windows.Forms.Label
    Friend WithEvents CittaLabel As System.Windows.Forms.Label
    Friend WithEvents PrezzoMaxLabel As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
