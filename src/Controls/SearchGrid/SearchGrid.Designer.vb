Namespace Controls.SearchGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchGrid
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchGrid))
        Me.ControlTable = New System.Windows.Forms.TableLayoutPanel
        Me.pnlControl = New System.Windows.Forms.Panel
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnPanel = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlControl.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControlTable
        '
        Me.ControlTable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControlTable.AutoSize = True
        Me.ControlTable.ColumnCount = 2
        Me.ControlTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ControlTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ControlTable.Location = New System.Drawing.Point(3, 3)
        Me.ControlTable.Margin = New System.Windows.Forms.Padding(0)
        Me.ControlTable.Name = "ControlTable"
        Me.ControlTable.RowCount = 1
        Me.ControlTable.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.ControlTable.Size = New System.Drawing.Size(424, 30)
        Me.ControlTable.TabIndex = 0
        '
        'pnlControl
        '
        Me.pnlControl.AutoScroll = True
        Me.pnlControl.Controls.Add(Me.ControlTable)
        Me.pnlControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlControl.Location = New System.Drawing.Point(0, 22)
        Me.pnlControl.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlControl.Name = "pnlControl"
        Me.pnlControl.Size = New System.Drawing.Size(430, 287)
        Me.pnlControl.TabIndex = 1
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.Transparent
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Controls.Add(Me.btnPanel)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(430, 22)
        Me.pnlTop.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(408, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Riquadro ricerca"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPanel
        '
        Me.btnPanel.BackColor = System.Drawing.Color.Transparent
        Me.btnPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPanel.FlatAppearance.BorderSize = 0
        Me.btnPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPanel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPanel.ImageIndex = 0
        Me.btnPanel.ImageList = Me.ImageList1
        Me.btnPanel.Location = New System.Drawing.Point(408, 0)
        Me.btnPanel.Name = "btnPanel"
        Me.btnPanel.Size = New System.Drawing.Size(22, 22)
        Me.btnPanel.TabIndex = 0
        Me.btnPanel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnPanel, "Chiudi riquadro")
        Me.btnPanel.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "Collapse_large.bmp")
        Me.ImageList1.Images.SetKeyName(1, "Expand_large.bmp")
        '
        'SearchGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlControl)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "SearchGrid"
        Me.Size = New System.Drawing.Size(430, 309)
        Me.pnlControl.ResumeLayout(False)
        Me.pnlControl.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ControlTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlControl As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPanel As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
End Namespace
