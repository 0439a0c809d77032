Namespace Controls.SearchGrid

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmItemsEditor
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
            Me.components = New System.ComponentModel.Container
            Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
            Me.lstItems = New System.Windows.Forms.ListBox
            Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
            Me.btnDelete = New System.Windows.Forms.ToolStripMenuItem
            Me.pnlButton = New System.Windows.Forms.Panel
            Me.btnAdd = New System.Windows.Forms.Button
            Me.prtItem = New System.Windows.Forms.PropertyGrid
            Me.btnOK = New System.Windows.Forms.Button
            Me.SplitContainer1.Panel1.SuspendLayout()
            Me.SplitContainer1.Panel2.SuspendLayout()
            Me.SplitContainer1.SuspendLayout()
            Me.ContextMenuStrip1.SuspendLayout()
            Me.pnlButton.SuspendLayout()
            Me.SuspendLayout()
            '
            'SplitContainer1
            '
            Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
            Me.SplitContainer1.Name = "SplitContainer1"
            '
            'SplitContainer1.Panel1
            '
            Me.SplitContainer1.Panel1.Controls.Add(Me.lstItems)
            Me.SplitContainer1.Panel1.Controls.Add(Me.pnlButton)
            '
            'SplitContainer1.Panel2
            '
            Me.SplitContainer1.Panel2.Controls.Add(Me.prtItem)
            Me.SplitContainer1.Size = New System.Drawing.Size(523, 315)
            Me.SplitContainer1.SplitterDistance = 357
            Me.SplitContainer1.TabIndex = 0
            '
            'lstItems
            '
            Me.lstItems.ContextMenuStrip = Me.ContextMenuStrip1
            Me.lstItems.Dock = System.Windows.Forms.DockStyle.Fill
            Me.lstItems.FormattingEnabled = True
            Me.lstItems.Location = New System.Drawing.Point(0, 0)
            Me.lstItems.Name = "lstItems"
            Me.lstItems.Size = New System.Drawing.Size(357, 277)
            Me.lstItems.TabIndex = 0
            '
            'ContextMenuStrip1
            '
            Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDelete})
            Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
            Me.ContextMenuStrip1.Size = New System.Drawing.Size(114, 26)
            '
            'btnDelete
            '
            Me.btnDelete.Name = "btnDelete"
            Me.btnDelete.Size = New System.Drawing.Size(113, 22)
            Me.btnDelete.Text = "Elimina"
            '
            'pnlButton
            '
            Me.pnlButton.Controls.Add(Me.btnOK)
            Me.pnlButton.Controls.Add(Me.btnAdd)
            Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlButton.Location = New System.Drawing.Point(0, 277)
            Me.pnlButton.Name = "pnlButton"
            Me.pnlButton.Size = New System.Drawing.Size(357, 38)
            Me.pnlButton.TabIndex = 1
            '
            'btnAdd
            '
            Me.btnAdd.Location = New System.Drawing.Point(3, 6)
            Me.btnAdd.Name = "btnAdd"
            Me.btnAdd.Size = New System.Drawing.Size(117, 23)
            Me.btnAdd.TabIndex = 0
            Me.btnAdd.Text = "&Aggiungi controllo"
            Me.btnAdd.UseVisualStyleBackColor = True
            '
            'prtItem
            '
            Me.prtItem.Dock = System.Windows.Forms.DockStyle.Fill
            Me.prtItem.Location = New System.Drawing.Point(0, 0)
            Me.prtItem.Name = "prtItem"
            Me.prtItem.Size = New System.Drawing.Size(162, 315)
            Me.prtItem.TabIndex = 0
            '
            'btnOK
            '
            Me.btnOK.Location = New System.Drawing.Point(126, 6)
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Size = New System.Drawing.Size(117, 23)
            Me.btnOK.TabIndex = 1
            Me.btnOK.Text = "&OK"
            Me.btnOK.UseVisualStyleBackColor = True
            '
            'frmItemsEditor
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(523, 315)
            Me.Controls.Add(Me.SplitContainer1)
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "frmItemsEditor"
            Me.ShowIcon = False
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Lista controlli"
            Me.SplitContainer1.Panel1.ResumeLayout(False)
            Me.SplitContainer1.Panel2.ResumeLayout(False)
            Me.SplitContainer1.ResumeLayout(False)
            Me.ContextMenuStrip1.ResumeLayout(False)
            Me.pnlButton.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
        Friend WithEvents pnlButton As System.Windows.Forms.Panel
        Friend WithEvents lstItems As System.Windows.Forms.ListBox
        Friend WithEvents btnAdd As System.Windows.Forms.Button
        Friend WithEvents prtItem As System.Windows.Forms.PropertyGrid
        Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
        Friend WithEvents btnDelete As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents btnOK As System.Windows.Forms.Button
    End Class

End Namespace
