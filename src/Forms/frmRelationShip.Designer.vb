Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelationShip
    Inherits frmBase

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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRelationShip))
        Me.DGW = New System.Windows.Forms.DataGridView()
        Me.contextDGV = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.imgEntity = New System.Windows.Forms.PictureBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblEntityDescription = New System.Windows.Forms.Label()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.btnForceDelete = New ElsaVan.Controls.Button()
        Me.btnReload = New ElsaVan.Controls.Button()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGW_EntityNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntityDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGW_SubEntityTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubEntityDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntityInfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsTrashed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contextDGV.SuspendLayout()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.imgEntity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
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
        Me.DGW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.ColumnImage, Me.DGW_EntityNameColumn, Me.EntityDescriptionDataGridViewTextBoxColumn, Me.DGW_SubEntityTypeColumn, Me.SubEntityDescription, Me.EntityInfoDataGridViewTextBoxColumn, Me.IsTrashed})
        Me.DGW.ContextMenuStrip = Me.contextDGV
        Me.DGW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGW.DataSource = Me.BindingSource
        Me.DGW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGW.GridColor = System.Drawing.SystemColors.Control
        Me.DGW.Location = New System.Drawing.Point(0, 84)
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
        Me.DGW.Size = New System.Drawing.Size(693, 327)
        Me.DGW.TabIndex = 1
        '
        'contextDGV
        '
        Me.contextDGV.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnModify, Me.btnDelete})
        Me.contextDGV.Name = "contextGV"
        Me.contextDGV.Size = New System.Drawing.Size(122, 48)
        '
        'btnModify
        '
        Me.btnModify.Image = My.Resources.Resources.Edit
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(121, 22)
        Me.btnModify.Text = "Modifica"
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(121, 22)
        Me.btnDelete.Text = "Elimina"
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "RelationShip"
        Me.BindingSource.DataSource = GetType(ElsaVan.Data.Common)
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.White
        Me.pnlTop.Controls.Add(Me.imgEntity)
        Me.pnlTop.Controls.Add(Me.lblDescription)
        Me.pnlTop.Controls.Add(Me.lblEntityDescription)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(693, 84)
        Me.pnlTop.TabIndex = 2
        '
        'imgEntity
        '
        Me.imgEntity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgEntity.Location = New System.Drawing.Point(12, 12)
        Me.imgEntity.Name = "imgEntity"
        Me.imgEntity.Size = New System.Drawing.Size(16, 16)
        Me.imgEntity.TabIndex = 3
        Me.imgEntity.TabStop = False
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.LightSlateGray
        Me.lblDescription.Location = New System.Drawing.Point(34, 40)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(84, 13)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "lblDescription"
        '
        'lblEntityDescription
        '
        Me.lblEntityDescription.AutoSize = True
        Me.lblEntityDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntityDescription.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblEntityDescription.Location = New System.Drawing.Point(34, 12)
        Me.lblEntityDescription.Name = "lblEntityDescription"
        Me.lblEntityDescription.Size = New System.Drawing.Size(148, 17)
        Me.lblEntityDescription.TabIndex = 1
        Me.lblEntityDescription.Text = "lblEntityDescription"
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.White
        Me.pnlBottom.Controls.Add(Me.btnForceDelete)
        Me.pnlBottom.Controls.Add(Me.btnReload)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 411)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(693, 36)
        Me.pnlBottom.TabIndex = 3
        '
        'btnForceDelete
        '
        Me.btnForceDelete.Location = New System.Drawing.Point(93, 6)
        Me.btnForceDelete.Name = "btnForceDelete"
        Me.btnForceDelete.Size = New System.Drawing.Size(175, 23)
        Me.btnForceDelete.TabIndex = 1
        Me.btnForceDelete.Text = "Elimina ignorando le dipendenze"
        Me.btnForceDelete.UseVisualStyleBackColor = True
        '
        'btnReload
        '
        Me.btnReload.Location = New System.Drawing.Point(12, 6)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(75, 23)
        Me.btnReload.TabIndex = 0
        Me.btnReload.Text = "Ricarica"
        Me.btnReload.UseVisualStyleBackColor = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'ColumnImage
        '
        Me.ColumnImage.DataPropertyName = "Image"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Global.ElsaVan.My.Resources.Resources.trash__empty_
        Me.ColumnImage.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnImage.HeaderText = ""
        Me.ColumnImage.Name = "ColumnImage"
        Me.ColumnImage.ReadOnly = True
        Me.ColumnImage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnImage.Width = 20
        '
        'DGW_EntityNameColumn
        '
        Me.DGW_EntityNameColumn.DataPropertyName = "EntityName"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGW_EntityNameColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGW_EntityNameColumn.HeaderText = "EntityName"
        Me.DGW_EntityNameColumn.Name = "DGW_EntityNameColumn"
        Me.DGW_EntityNameColumn.ReadOnly = True
        Me.DGW_EntityNameColumn.Visible = False
        '
        'EntityDescriptionDataGridViewTextBoxColumn
        '
        Me.EntityDescriptionDataGridViewTextBoxColumn.DataPropertyName = "EntityDescription"
        Me.EntityDescriptionDataGridViewTextBoxColumn.HeaderText = "Origine"
        Me.EntityDescriptionDataGridViewTextBoxColumn.Name = "EntityDescriptionDataGridViewTextBoxColumn"
        Me.EntityDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntityDescriptionDataGridViewTextBoxColumn.Width = 180
        '
        'DGW_SubEntityTypeColumn
        '
        Me.DGW_SubEntityTypeColumn.DataPropertyName = "SubEntityType"
        DataGridViewCellStyle5.NullValue = "-1"
        Me.DGW_SubEntityTypeColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGW_SubEntityTypeColumn.HeaderText = "SubEntityType"
        Me.DGW_SubEntityTypeColumn.Name = "DGW_SubEntityTypeColumn"
        Me.DGW_SubEntityTypeColumn.ReadOnly = True
        Me.DGW_SubEntityTypeColumn.Visible = False
        '
        'SubEntityDescription
        '
        Me.SubEntityDescription.DataPropertyName = "SubEntityDescription"
        Me.SubEntityDescription.HeaderText = "Tipo"
        Me.SubEntityDescription.Name = "SubEntityDescription"
        Me.SubEntityDescription.ReadOnly = True
        '
        'EntityInfoDataGridViewTextBoxColumn
        '
        Me.EntityInfoDataGridViewTextBoxColumn.DataPropertyName = "EntityInfo"
        DataGridViewCellStyle6.NullValue = " "
        Me.EntityInfoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.EntityInfoDataGridViewTextBoxColumn.HeaderText = "Info"
        Me.EntityInfoDataGridViewTextBoxColumn.Name = "EntityInfoDataGridViewTextBoxColumn"
        Me.EntityInfoDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntityInfoDataGridViewTextBoxColumn.Width = 260
        '
        'IsTrashed
        '
        Me.IsTrashed.DataPropertyName = "IsTrashed"
        Me.IsTrashed.HeaderText = "Cestinato"
        Me.IsTrashed.Name = "IsTrashed"
        Me.IsTrashed.ReadOnly = True
        Me.IsTrashed.Width = 60
        '
        'frmRelationShip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 447)
        Me.Controls.Add(Me.DGW)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRelationShip"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eliminazione"
        CType(Me.DGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contextDGV.ResumeLayout(False)
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.imgEntity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGW As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents contextDGV As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents btnForceDelete As ElsaVan.Controls.Button
    Friend WithEvents btnReload As ElsaVan.Controls.Button
    Friend WithEvents imgEntity As System.Windows.Forms.PictureBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblEntityDescription As System.Windows.Forms.Label
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGW_EntityNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntityDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGW_SubEntityTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubEntityDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntityInfoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsTrashed As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
End Namespace
