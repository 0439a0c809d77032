Namespace Forms.Options.Bank
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWelleVel_Bank_Single
    Inherits frmBase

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelleVel_Bank_Single))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtEBAN = New xPlanToolkit.Windows.Form.TextBox
        Me.txtCIN = New xPlanToolkit.Windows.Form.TextBox
        Me.txtCAB = New xPlanToolkit.Windows.Form.TextBox
        Me.txtABI = New xPlanToolkit.Windows.Form.TextBox
        Me.txtAgency = New xPlanToolkit.Windows.Form.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAddress = New xPlanToolkit.Windows.Form.TextBox
        Me.txtName = New xPlanToolkit.Windows.Form.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPhone = New xPlanToolkit.Windows.Form.TextBox
        Me.txtCC = New xPlanToolkit.Windows.Form.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPreviousBalance = New xPlanToolkit.Windows.Form.MultiBox
        Me.txtEmail = New xPlanToolkit.Windows.Form.EmailBox
        Me.txtWEB = New xPlanToolkit.Windows.Form.UrlBox
        Me.ImgList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New ElsaVan.Controls.ToolStrip
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(52, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Indirizzo"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEBAN, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCIN, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCAB, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtABI, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAgency, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAddress, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPhone, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCC, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPreviousBalance, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEmail, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtWEB, 1, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 13
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(541, 326)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'txtEBAN
        '
        Me.txtEBAN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtEBAN.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtEBAN.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtEBAN.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtEBAN.Location = New System.Drawing.Point(103, 271)
        Me.txtEBAN.MaxLength = 50
        Me.txtEBAN.Name = "txtEBAN"
        Me.txtEBAN.Size = New System.Drawing.Size(258, 20)
        Me.txtEBAN.TabIndex = 10
        Me.txtEBAN.TextOnEmpty = ""
        '
        'txtCIN
        '
        Me.txtCIN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtCIN.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtCIN.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtCIN.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtCIN.Location = New System.Drawing.Point(103, 245)
        Me.txtCIN.MaxLength = 1
        Me.txtCIN.Name = "txtCIN"
        Me.txtCIN.Size = New System.Drawing.Size(62, 20)
        Me.txtCIN.TabIndex = 9
        Me.txtCIN.TextOnEmpty = ""
        '
        'txtCAB
        '
        Me.txtCAB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtCAB.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtCAB.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtCAB.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtCAB.Location = New System.Drawing.Point(103, 219)
        Me.txtCAB.MaxLength = 50
        Me.txtCAB.Name = "txtCAB"
        Me.txtCAB.Size = New System.Drawing.Size(62, 20)
        Me.txtCAB.TabIndex = 8
        Me.txtCAB.TextOnEmpty = ""
        '
        'txtABI
        '
        Me.txtABI.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtABI.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtABI.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtABI.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtABI.Location = New System.Drawing.Point(103, 193)
        Me.txtABI.MaxLength = 50
        Me.txtABI.Name = "txtABI"
        Me.txtABI.Size = New System.Drawing.Size(62, 20)
        Me.txtABI.TabIndex = 7
        Me.txtABI.TextOnEmpty = ""
        '
        'txtAgency
        '
        Me.txtAgency.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtAgency.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtAgency.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtAgency.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtAgency.Location = New System.Drawing.Point(103, 55)
        Me.txtAgency.MaxLength = 50
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Size = New System.Drawing.Size(62, 20)
        Me.txtAgency.TabIndex = 2
        Me.txtAgency.TextOnEmpty = ""
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(69, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "CIN:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(70, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "ABI:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(66, 222)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "CAB:"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(73, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "CC:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(43, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Sito Web:"
        '
        'txtAddress
        '
        Me.txtAddress.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtAddress.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAddress.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtAddress.Location = New System.Drawing.Point(103, 29)
        Me.txtAddress.MaxLength = 255
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(435, 20)
        Me.txtAddress.TabIndex = 1
        Me.txtAddress.TextOnEmpty = ""
        '
        'txtName
        '
        Me.txtName.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtName.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtName.Location = New System.Drawing.Point(103, 3)
        Me.txtName.MaxLength = 255
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(435, 20)
        Me.txtName.TabIndex = 0
        Me.txtName.TextOnEmpty = ""
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Agenzia:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(45, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Telefono:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(58, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "E-Mail:"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(58, 274)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "EBAN:"
        '
        'txtPhone
        '
        Me.txtPhone.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtPhone.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtPhone.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtPhone.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtPhone.Location = New System.Drawing.Point(103, 81)
        Me.txtPhone.MaxLength = 50
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(103, 20)
        Me.txtPhone.TabIndex = 3
        Me.txtPhone.TextOnEmpty = ""
        '
        'txtCC
        '
        Me.txtCC.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtCC.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtCC.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtCC.ForeColorOnEmpty = System.Drawing.Color.Gainsboro
        Me.txtCC.Location = New System.Drawing.Point(103, 167)
        Me.txtCC.MaxLength = 50
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New System.Drawing.Size(62, 20)
        Me.txtCC.TabIndex = 6
        Me.txtCC.TextOnEmpty = ""
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Saldo precedente:"
        '
        'txtPreviousBalance
        '
        Me.txtPreviousBalance.BackColor_OnEnter = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.txtPreviousBalance.BackColor_OnLeave = System.Drawing.SystemColors.Window
        Me.txtPreviousBalance.Caption = ""
        Me.txtPreviousBalance.ControlBackColor = System.Drawing.SystemColors.Window
        Me.txtPreviousBalance.ControlForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPreviousBalance.DateFormat = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtPreviousBalance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.txtPreviousBalance.Format = xPlanToolkit.Drawing.Format.Common.Value.Numeric
        Me.txtPreviousBalance.ListValueEmpty = "[Seleziona]"
        Me.txtPreviousBalance.Location = New System.Drawing.Point(103, 297)
        Me.txtPreviousBalance.MaxLenght = 32767
        Me.txtPreviousBalance.Multiline = False
        Me.txtPreviousBalance.Name = "txtPreviousBalance"
        Me.txtPreviousBalance.NumDigitAfterDecimal = CType(2, Short)
        Me.txtPreviousBalance.NumericFormat = xPlanToolkit.Drawing.Format.Common.Numeric.Currency
        Me.txtPreviousBalance.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPreviousBalance.Size = New System.Drawing.Size(103, 20)
        Me.txtPreviousBalance.TabIndex = 11
        Me.txtPreviousBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPreviousBalance.Value = "0,00"
        Me.txtPreviousBalance.ValueOnError = "0"
        '
        'txtEmail
        '
        Me.txtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtEmail.Location = New System.Drawing.Point(103, 107)
        Me.txtEmail.MaxLenght = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(258, 24)
        Me.txtEmail.TabIndex = 4
        '
        'txtWEB
        '
        Me.txtWEB.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtWEB.Location = New System.Drawing.Point(103, 137)
        Me.txtWEB.MaxLenght = 50
        Me.txtWEB.Name = "txtWEB"
        Me.txtWEB.Size = New System.Drawing.Size(258, 24)
        Me.txtWEB.TabIndex = 5
        '
        'ImgList
        '
        Me.ImgList.ImageStream = CType(resources.GetObject("ImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgList.Images.SetKeyName(0, "CF.gif")
        Me.ImgList.Images.SetKeyName(1, "PIVA.gif")
        Me.ImgList.Images.SetKeyName(2, "email.gif")
        Me.ImgList.Images.SetKeyName(3, "web.gif")
        Me.ImgList.Images.SetKeyName(4, "lens.gif")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.ForeColor = System.Drawing.Color.White
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(541, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Text = "Salva"
        '
        'frmWelleVel_Bank_Single
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(541, 351)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWelleVel_Bank_Single"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Banca"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtAddress As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAgency As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtCC As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ImgList As System.Windows.Forms.ImageList
    Friend WithEvents txtEBAN As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtCIN As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtCAB As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtABI As xPlanToolkit.Windows.Form.TextBox
    Friend WithEvents txtPreviousBalance As xPlanToolkit.Windows.Form.MultiBox
    Friend WithEvents txtWEB As xPlanToolkit.Windows.Form.UrlBox
    Friend WithEvents txtEmail As xPlanToolkit.Windows.Form.EmailBox
    Friend WithEvents ToolStrip1 As ElsaVan.Controls.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
End Class
End Namespace
