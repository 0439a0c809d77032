Namespace Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeatureEntityDefaultGrid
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
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGW = New System.Windows.Forms.DataGridView
        Me.IdFeatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeatureValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage = New System.Windows.Forms.DataGridViewImageColumn
        Me.FeatureDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeatureValueDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contextGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextGridNew = New System.Windows.Forms.ToolStripMenuItem
        Me.contextGridModify = New System.Windows.Forms.ToolStripMenuItem
        Me.contextGridDelete = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contextGrid.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "Feature_Entity_Default"
        Me.BindingSource.DataSource = GetType(ElsaVan.Data.Common)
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
        Me.DGW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdFeatureDataGridViewTextBoxColumn, Me.FeatureValueDataGridViewTextBoxColumn, Me.ColumnImage, Me.FeatureDescriptionDataGridViewTextBoxColumn, Me.FeatureValueDescriptionDataGridViewTextBoxColumn})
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
        Me.DGW.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGW.ShowCellErrors = False
        Me.DGW.ShowCellToolTips = False
        Me.DGW.ShowEditingIcon = False
        Me.DGW.ShowRowErrors = False
        Me.DGW.Size = New System.Drawing.Size(426, 282)
        Me.DGW.TabIndex = 1
        '
        'IdFeatureDataGridViewTextBoxColumn
        '
        Me.IdFeatureDataGridViewTextBoxColumn.DataPropertyName = "IdFeature"
        Me.IdFeatureDataGridViewTextBoxColumn.HeaderText = "IdFeature"
        Me.IdFeatureDataGridViewTextBoxColumn.Name = "IdFeatureDataGridViewTextBoxColumn"
        Me.IdFeatureDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdFeatureDataGridViewTextBoxColumn.Visible = False
        '
        'FeatureValueDataGridViewTextBoxColumn
        '
        Me.FeatureValueDataGridViewTextBoxColumn.DataPropertyName = "FeatureValue"
        Me.FeatureValueDataGridViewTextBoxColumn.HeaderText = "FeatureValue"
        Me.FeatureValueDataGridViewTextBoxColumn.Name = "FeatureValueDataGridViewTextBoxColumn"
        Me.FeatureValueDataGridViewTextBoxColumn.ReadOnly = True
        Me.FeatureValueDataGridViewTextBoxColumn.Visible = False
        '
        'ColumnImage
        '
        Me.ColumnImage.HeaderText = ""
        Me.ColumnImage.Image = Global.ElsaVan.My.Resources.Resources.objects
        Me.ColumnImage.Name = "ColumnImage"
        Me.ColumnImage.ReadOnly = True
        Me.ColumnImage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnImage.Width = 20
        '
        'FeatureDescriptionDataGridViewTextBoxColumn
        '
        Me.FeatureDescriptionDataGridViewTextBoxColumn.DataPropertyName = "FeatureDescription"
        Me.FeatureDescriptionDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.FeatureDescriptionDataGridViewTextBoxColumn.Name = "FeatureDescriptionDataGridViewTextBoxColumn"
        Me.FeatureDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.FeatureDescriptionDataGridViewTextBoxColumn.Width = 200
        '
        'FeatureValueDescriptionDataGridViewTextBoxColumn
        '
        Me.FeatureValueDescriptionDataGridViewTextBoxColumn.DataPropertyName = "FeatureValueDescription"
        Me.FeatureValueDescriptionDataGridViewTextBoxColumn.HeaderText = "Valore"
        Me.FeatureValueDescriptionDataGridViewTextBoxColumn.Name = "FeatureValueDescriptionDataGridViewTextBoxColumn"
        Me.FeatureValueDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'contextGrid
        '
        Me.contextGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextGridNew, Me.contextGridModify, Me.contextGridDelete})
        Me.contextGrid.Name = "contextTab"
        Me.contextGrid.Size = New System.Drawing.Size(122, 70)
        '
        'contextGridNew
        '
        Me.contextGridNew.Image = Global.ElsaVan.My.Resources.Resources.Add
        Me.contextGridNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.contextGridNew.Name = "contextGridNew"
        Me.contextGridNew.Size = New System.Drawing.Size(121, 22)
        Me.contextGridNew.Text = "&Nuovo"
        '
        'contextGridModify
        '
        Me.contextGridModify.Image = Global.ElsaVan.My.Resources.Resources.Edit
        Me.contextGridModify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.contextGridModify.Name = "contextGridModify"
        Me.contextGridModify.Size = New System.Drawing.Size(121, 22)
        Me.contextGridModify.Text = "&Modifica"
        '
        'contextGridDelete
        '
        Me.contextGridDelete.Image = Global.ElsaVan.My.Resources.Resources.delete
        Me.contextGridDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.contextGridDelete.Name = "contextGridDelete"
        Me.contextGridDelete.Size = New System.Drawing.Size(121, 22)
        Me.contextGridDelete.Text = "&Elimina"
        '
        'FeatureEntityDefaultGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DGW)
        Me.Name = "FeatureEntityDefaultGrid"
        Me.Size = New System.Drawing.Size(426, 282)
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contextGrid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DGW As System.Windows.Forms.DataGridView
    Friend WithEvents contextGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextGridNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextGridModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextGridDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdFeatureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeatureValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents FeatureDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeatureValueDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
