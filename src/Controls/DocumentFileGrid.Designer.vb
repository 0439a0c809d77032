Namespace Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentFileGrid
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DGW = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage = New System.Windows.Forms.DataGridViewImageColumn
        Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contextGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnNew = New System.Windows.Forms.ToolStripMenuItem
        Me.btnModify = New System.Windows.Forms.ToolStripMenuItem
        Me.btnDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.btnExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTwain = New System.Windows.Forms.ToolStripMenuItem
        Me.btnTwainAcquire = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTwainSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contextGrid.SuspendLayout()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGW
        '
        Me.DGW.AllowUserToAddRows = False
        Me.DGW.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DGW.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGW.AutoGenerateColumns = False
        Me.DGW.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DGW.BackgroundColor = System.Drawing.Color.White
        Me.DGW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.ColumnImage, Me.FileName, Me.FileDescription})
        Me.DGW.ContextMenuStrip = Me.contextGrid
        Me.DGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGW.DataSource = Me.BindingSource
        Me.DGW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGW.GridColor = System.Drawing.SystemColors.Control
        Me.DGW.Location = New System.Drawing.Point(0, 0)
        Me.DGW.MultiSelect = False
        Me.DGW.Name = "DGW"
        Me.DGW.ReadOnly = True
        Me.DGW.RowHeadersVisible = False
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGW.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGW.RowTemplate.Height = 40
        Me.DGW.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGW.ShowCellErrors = False
        Me.DGW.ShowCellToolTips = False
        Me.DGW.ShowEditingIcon = False
        Me.DGW.ShowRowErrors = False
        Me.DGW.Size = New System.Drawing.Size(544, 329)
        Me.DGW.TabIndex = 2
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "IdDocumentFile"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'ColumnImage
        '
        Me.ColumnImage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnImage.DataPropertyName = "Icon"
        Me.ColumnImage.HeaderText = ""
        Me.ColumnImage.Image = My.Resources.Resources.objects
        Me.ColumnImage.Name = "ColumnImage"
        Me.ColumnImage.ReadOnly = True
        Me.ColumnImage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'FileName
        '
        Me.FileName.DataPropertyName = "FileName"
        Me.FileName.HeaderText = "Nome"
        Me.FileName.Name = "FileName"
        Me.FileName.ReadOnly = True
        Me.FileName.Width = 180
        '
        'FileDescription
        '
        Me.FileDescription.DataPropertyName = "FileDescription"
        Me.FileDescription.HeaderText = "Descrizione"
        Me.FileDescription.Name = "FileDescription"
        Me.FileDescription.ReadOnly = True
        Me.FileDescription.Width = 300
        '
        'contextGrid
        '
        Me.contextGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNew, Me.btnModify, Me.btnDelete, Me.ToolStripSeparator1, Me.btnOpen, Me.btnExport, Me.ToolStripSeparator2, Me.btnTwain})
        Me.contextGrid.Name = "contextTab"
        Me.contextGrid.Size = New System.Drawing.Size(128, 148)
        '
        'btnNew
        '
        Me.btnNew.Image = My.Resources.Resources.Add
        Me.btnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(127, 22)
        Me.btnNew.Text = "&Nuovo"
        '
        'btnModify
        '
        Me.btnModify.Image = My.Resources.Resources.Edit
        Me.btnModify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(127, 22)
        Me.btnModify.Text = "&Modifica"
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.delete
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(127, 22)
        Me.btnDelete.Text = "&Elimina"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(124, 6)
        '
        'btnOpen
        '
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(127, 22)
        Me.btnOpen.Text = "&Apri"
        '
        'btnExport
        '
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(127, 22)
        Me.btnExport.Text = "E&sporta"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(124, 6)
        '
        'btnTwain
        '
        Me.btnTwain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTwainAcquire, Me.ToolStripSeparator3, Me.btnTwainSelect})
        Me.btnTwain.Name = "btnTwain"
        Me.btnTwain.Size = New System.Drawing.Size(127, 22)
        Me.btnTwain.Text = "S&cansione"
        '
        'btnTwainAcquire
        '
        Me.btnTwainAcquire.Name = "btnTwainAcquire"
        Me.btnTwainAcquire.Size = New System.Drawing.Size(171, 22)
        Me.btnTwainAcquire.Text = "&Acquisisci Twain..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'btnTwainSelect
        '
        Me.btnTwainSelect.Name = "btnTwainSelect"
        Me.btnTwainSelect.Size = New System.Drawing.Size(171, 22)
        Me.btnTwainSelect.Text = "&Seleziona Twain..."
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "Entity_DocumentFile"
        Me.BindingSource.DataSource = GetType(ElsaVan.Data.Common)
        '
        'OFD
        '
        Me.OFD.FileName = "*.*"
        Me.OFD.Filter = "Tutti i file|*.*"
        Me.OFD.Title = "Seleziona il file:"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Icon"
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.objects
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.Width = 48
        '
        'DocumentFileGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DGW)
        Me.Name = "DocumentFileGrid"
        Me.Size = New System.Drawing.Size(544, 329)
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contextGrid.ResumeLayout(False)
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGW As System.Windows.Forms.DataGridView
    Friend WithEvents contextGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnTwain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnTwainAcquire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnTwainSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileDescription As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
