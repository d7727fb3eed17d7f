<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HauptFrm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuerMessortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueMessungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessgeraetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EigeneDatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.MessorteGroupBox = New System.Windows.Forms.GroupBox()
        Me.MessorteDataGridView = New System.Windows.Forms.DataGridView()
        Me.MessungenGroupBox = New System.Windows.Forms.GroupBox()
        Me.MessungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DAS5DatabaseDataSet = New DAS51.DAS5DatabaseDataSet()
        Me.MessorteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessorteTableAdapter = New DAS51.DAS5DatabaseDataSetTableAdapters.MessorteTableAdapter()
        Me.MessungenTableAdapter = New DAS51.DAS5DatabaseDataSetTableAdapters.MessungenTableAdapter()
        Me.MenuStrip.SuspendLayout()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.MessorteGroupBox.SuspendLayout()
        CType(Me.MessorteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessungenGroupBox.SuspendLayout()
        CType(Me.MessungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessorteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.EinstellungenToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuerMessortToolStripMenuItem, Me.NeueMessungToolStripMenuItem, Me.SpeichernToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'NeuerMessortToolStripMenuItem
        '
        Me.NeuerMessortToolStripMenuItem.Name = "NeuerMessortToolStripMenuItem"
        Me.NeuerMessortToolStripMenuItem.Text = "Neuer &Messort"
        '
        'NeueMessungToolStripMenuItem
        '
        Me.NeueMessungToolStripMenuItem.Name = "NeueMessungToolStripMenuItem"
        Me.NeueMessungToolStripMenuItem.Text = "Neue Messu&ng"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Text = "&Speichern"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessgeraetToolStripMenuItem, Me.EigeneDatenToolStripMenuItem})
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Text = "&Einstellungen"
        '
        'MessgeraetToolStripMenuItem
        '
        Me.MessgeraetToolStripMenuItem.Name = "MessgeraetToolStripMenuItem"
        Me.MessgeraetToolStripMenuItem.Text = "&Messgerät..."
        '
        'EigeneDatenToolStripMenuItem
        '
        Me.EigeneDatenToolStripMenuItem.Name = "EigeneDatenToolStripMenuItem"
        Me.EigeneDatenToolStripMenuItem.Text = "E&igene Daten..."
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.MessorteGroupBox)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.MessungenGroupBox)
        Me.SplitContainer.Size = New System.Drawing.Size(784, 537)
        Me.SplitContainer.SplitterDistance = 268
        Me.SplitContainer.TabIndex = 1
        '
        'MessorteGroupBox
        '
        Me.MessorteGroupBox.Controls.Add(Me.MessorteDataGridView)
        Me.MessorteGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessorteGroupBox.Name = "MessorteGroupBox"
        Me.MessorteGroupBox.TabIndex = 0
        Me.MessorteGroupBox.TabStop = False
        Me.MessorteGroupBox.Text = "Messorte"
        '
        'MessorteDataGridView
        '
        Me.MessorteDataGridView.AllowUserToAddRows = False
        Me.MessorteDataGridView.AutoGenerateColumns = True
        Me.MessorteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessorteDataGridView.Name = "MessorteDataGridView"
        Me.MessorteDataGridView.TabIndex = 0
        '
        'MessungenGroupBox
        '
        Me.MessungenGroupBox.Controls.Add(Me.MessungenDataGridView)
        Me.MessungenGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessungenGroupBox.Name = "MessungenGroupBox"
        Me.MessungenGroupBox.TabIndex = 0
        Me.MessungenGroupBox.TabStop = False
        Me.MessungenGroupBox.Text = "Messungen"
        '
        'MessungenDataGridView
        '
        Me.MessungenDataGridView.AllowUserToAddRows = False
        Me.MessungenDataGridView.AutoGenerateColumns = True
        Me.MessungenDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessungenDataGridView.Name = "MessungenDataGridView"
        Me.MessungenDataGridView.TabIndex = 0
        '
        'DAS5DatabaseDataSet
        '
        Me.DAS5DatabaseDataSet.DataSetName = "DAS5DatabaseDataSet"
        '
        'MessorteBindingSource
        '
        Me.MessorteBindingSource.DataMember = "Messorte"
        Me.MessorteBindingSource.DataSource = Me.DAS5DatabaseDataSet
        '
        'MessungenBindingSource
        '
        Me.MessungenBindingSource.DataMember = "Messungen"
        Me.MessungenBindingSource.DataSource = Me.DAS5DatabaseDataSet
        '
        'HauptFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.SplitContainer)
        Me.Controls.Add(Me.MenuStrip)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "HauptFrm"
        Me.Text = "DAS51"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        Me.MessorteGroupBox.ResumeLayout(False)
        CType(Me.MessorteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessungenGroupBox.ResumeLayout(False)
        CType(Me.MessungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuerMessortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeueMessungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessgeraetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EigeneDatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MessorteGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MessorteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MessungenGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MessungenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DAS5DatabaseDataSet As DAS51.DAS5DatabaseDataSet
    Friend WithEvents MessorteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessorteTableAdapter As DAS51.DAS5DatabaseDataSetTableAdapters.MessorteTableAdapter
    Friend WithEvents MessungenTableAdapter As DAS51.DAS5DatabaseDataSetTableAdapters.MessungenTableAdapter
End Class
