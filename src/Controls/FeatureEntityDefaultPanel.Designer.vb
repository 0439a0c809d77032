Namespace Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeatureEntityDefaultPanel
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
        Me.txtValue = New xPlanToolkit.Windows.Form.MultiBox
        Me.Label2 = New xPlanToolkit.Windows.Form.Label
        Me.cmbFeature = New xPlanToolkit.Windows.Form.ComboBox
        Me.Label1 = New xPlanToolkit.Windows.Form.Label
        Me.btnInsert = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtValue.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtValue.Caption = ""
        Me.txtValue.ControlBackColor = System.Drawing.SystemColors.Window
        Me.txtValue.ControlForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.DateFormat = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.txtValue.Format = xPlanToolkit.Drawing.Format.Common.Value.YesNo
        Me.txtValue.ListValueEmpty = ""
        Me.txtValue.Location = New System.Drawing.Point(80, 30)
        Me.txtValue.Multiline = False
        Me.txtValue.Name = "txtValue"
        Me.txtValue.NumDigitAfterDecimal = CType(0, Short)
        Me.txtValue.NumericFormat = xPlanToolkit.Drawing.Format.Common.Numeric.Int32
        Me.txtValue.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtValue.Size = New System.Drawing.Size(180, 21)
        Me.txtValue.TabIndex = 3
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtValue.Value = "False"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BorderColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(34, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Valore:"
        '
        'cmbFeature
        '
        Me.cmbFeature.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFeature.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFeature.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbFeature.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.cmbFeature.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.cmbFeature.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFeature.FormattingEnabled = True
        Me.cmbFeature.Location = New System.Drawing.Point(80, 3)
        Me.cmbFeature.Name = "cmbFeature"
        Me.cmbFeature.Size = New System.Drawing.Size(261, 21)
        Me.cmbFeature.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caratteristica:"
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = My.Resources.Resources.Add
        Me.btnInsert.Location = New System.Drawing.Point(266, 28)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 4
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'FeatureEntityDefaultPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbFeature)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FeatureEntityDefaultPanel"
        Me.Size = New System.Drawing.Size(345, 57)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As xPlanToolkit.Windows.Form.Label
    Friend WithEvents cmbFeature As xPlanToolkit.Windows.Form.ComboBox
    Friend WithEvents Label2 As xPlanToolkit.Windows.Form.Label
    Friend WithEvents txtValue As xPlanToolkit.Windows.Form.MultiBox
    Friend WithEvents btnInsert As System.Windows.Forms.Button
End Class
End Namespace
