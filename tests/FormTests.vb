Imports System.Windows.Forms
Imports ElsaVan.Forms.Options.Bank
Imports ElsaVan.Rules.Common

''' <summary>
''' Drives the bank list and bank edit forms through Driver steps that press keys and answer message
''' boxes, while checking the store through Common_WelleVel_Bank. Each test removes the banks it
''' created.
''' </summary>
Public Class FormTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    ''' <summary>
    ''' The store's current bank list, used to compare counts before and after the forms act.
    ''' </summary>
    Private Shared Function Banks() As Data.Common.Common_WelleVel_BankRow()
        Return Common_WelleVel_Bank.GetList().Cast(Of Data.Common.Common_WelleVel_BankRow).ToArray()
    End Function

    ''' <summary>
    ''' Each text box gets its own name without the "txt" prefix, so a saved field can be matched
    ''' against its source box.
    ''' </summary>
    Private Shared Sub Fill(ByVal f As frmWelleVel_Bank_Single, ByVal name As String)
        For Each field As String In {"txtAddress", "txtAgency", "txtPhone", "txtEmail", "txtWEB", "txtCC", "txtABI", "txtCAB", "txtCIN", "txtEBAN"}
            Driver.Part(Of TextBox)(f, field).Text = field.Substring(3)
        Next
        Driver.Part(Of TextBox)(f, "txtName").Text = name
        ' The balance is typed in the current culture's format, as a user would type it.
        Driver.Part(Of xPlanToolkit.Windows.Form.MultiBox)(f, "txtPreviousBalance").Value = (1250.75).ToString()
    End Sub

    <Fact>
    Public Sub BankListAddsModifiesDeletesAndCloses()
        Dim before As Integer = Banks().Length
        Dim listed As Integer = -1
        Dim shownName As String = Nothing
        Dim list As New frmWelleVel_Bank
        Dim d As New Driver
        ' F3 on the list opens a new bank form. Escape on that form raises a message box answered
        ' No, after which the list must be enabled again.
        d.Then(Of frmWelleVel_Bank)(Sub(f) Driver.PressKey(f, Keys.F3))
        d.Then(Of frmWelleVel_Bank_Single)(Sub(f) Driver.PressKey(f, Keys.Escape))
        d.Answer(DialogResult.No)
        d.Then(Of frmWelleVel_Bank)(Sub(f)
                                        Assert.True(f.Enabled)
                                        Driver.PressKey(f, Keys.F3)
                                    End Sub)
        d.Then(Of frmWelleVel_Bank_Single)(Sub(f)
                                               Fill(f, "Banca Form")
                                               Driver.Part(Of ToolStripItem)(f, "btnSave").PerformClick()
                                           End Sub)
        d.Answer(DialogResult.Yes)
        d.Then(Of frmWelleVel_Bank)(Sub(f)
                                        Dim grid As DataGridView = Driver.Part(Of DataGridView)(f, "DGW")
                                        ' The row count is read inside the step because the list
                                        ' closes before the test resumes. It must be one more than
                                        ' before, showing the list reloaded after the save.
                                        listed = grid.RowCount
                                        ' Cell 2 holds the bank's name.
                                        grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = "Banca Form").Selected = True
                                        Driver.PressKey(f, Keys.F2)
                                    End Sub)
        d.Then(Of frmWelleVel_Bank_Single)(Sub(f)
                                               ' The name field shows the selected bank, so F2
                                               ' opened the right row.
                                               shownName = Driver.Part(Of TextBox)(f, "txtName").Text
                                               Driver.Part(Of TextBox)(f, "txtAgency").Text = "Sede"
                                               Driver.PressKey(f, Keys.Escape)
                                           End Sub)
        ' Escape after changing the agency raises two message boxes, both answered Yes. The change
        ' is then saved, as the later Agency check shows.
        d.Answer(DialogResult.Yes).Answer(DialogResult.Yes)
        d.Then(Of frmWelleVel_Bank)(Sub(f) Driver.PressKey(f, Keys.Delete))
        ' The first Delete is answered No and the bank stays. The second is answered Yes, which
        ' brings the count back to its starting value.
        d.Answer(DialogResult.No)
        d.Then(Of frmWelleVel_Bank)(Sub(f)
                                        Assert.Equal("Sede", Banks().Single(Function(b) b.NameComplete = "Banca Form").Agency)
                                        Driver.PressKey(f, Keys.Delete)
                                    End Sub)
        d.Answer(DialogResult.Yes)
        d.Then(Of frmWelleVel_Bank)(Sub(f)
                                        ' F5 is pressed before Escape closes the list, which ends
                                        ' ShowDialog.
                                        Driver.PressKey(f, Keys.F5)
                                        Driver.PressKey(f, Keys.Escape)
                                    End Sub)
        list.ShowDialog()
        d.Finish()
        Assert.Equal(before + 1, listed)
        Assert.Equal("Banca Form", shownName)
        Assert.Equal(before, Banks().Length)
        Assert.False(list.Visible)
    End Sub

    <Fact>
    Public Sub BankEditSavesEveryFieldAndReportsAMissingBank()
        Dim d As New Driver
        d.Answer(DialogResult.Yes)
        ' Id 0 opens the form for a new bank. The Driver built earlier answers Yes to the box that
        ' follows the save.
        Dim f As New frmWelleVel_Bank_Single(0)
        Fill(f, "Banca Campi")
        Driver.Part(Of ToolStripItem)(f, "btnSave").PerformClick()
        d.Finish()
        Dim saved As Data.Common.Common_WelleVel_BankRow = Banks().Single(Function(b) b.NameComplete = "Banca Campi")
        Assert.Equal({"Address", "Agency", "Phone", "Email", "WEB", "CC", "ABI", "CAB", "CIN", "EBAN"}, {saved.AddressComplete, saved.Agency, saved.Phone, saved.Email, saved.Web, saved.CC, saved.ABI, saved.CAB, saved.CIN, saved.EBAN})
        Assert.Equal(1250.75F, saved.PreviousBalance)
        ' A successful save sets the form's DialogResult to OK.
        Assert.Equal(DialogResult.OK, f.DialogResult)

        Dim edit As New frmWelleVel_Bank_Single(saved.Id)
        ' Reopening the saved bank shows its balance with two decimals in the current culture.
        Assert.Equal((1250.75).ToString("F2"), Driver.Part(Of xPlanToolkit.Windows.Form.MultiBox)(edit, "txtPreviousBalance").Value)
        Common_WelleVel_Bank.Delete(CInt(saved.Id))

        d = New Driver().Answer(DialogResult.OK)
        ' For an id with no bank, the constructor shows exactly one message, answered OK, and the
        ' title stays that of the edit form.
        Dim missing As New frmWelleVel_Bank_Single(999999)
        d.Finish()
        Assert.Equal("Modifica banca per azienda...", missing.Text)
        Assert.Single(d.Seen)
    End Sub

    <Fact>
    Public Sub BankListPicksABankAndHidesWritesWithoutPermission()
        Dim id As Long = TestServer.NewBank("AAA Banca Scelta")

        ' With DoubleClickModify off, the list works as a picker: Space on its grid closes it with
        ' OK and exposes the chosen bank as Id. The expected Id relies on the grid's starting
        ' selection being this bank.
        Dim pick As New frmWelleVel_Bank With {.DoubleClickModify = False}
        Dim d As Driver = New Driver().Then(Of frmWelleVel_Bank)(Sub(f) Driver.PressKey(Driver.Part(Of DataGridView)(f, "DGW"), Keys.Space))
        Assert.Equal(DialogResult.OK, pick.ShowDialog())
        d.Finish()
        Assert.Equal(id, pick.Id)

        Dim reader As New Data.Security.Security_UserDataTable
        reader.AddSecurity_UserRow("lettore", "pw", "", "", "")
        Dim idUser As Long = Rules.Security.Security_User.AddNew(reader)
        Dim p As New Data.Security.Security_UserPermitionDataTable
        ' The new user gets only Read permission on Entity_Options. CheckLogin then makes that
        ' user current, so the list opens as that user.
        p.AddSecurity_UserPermitionRow(idUser, Rules.Security.Common.Entity_Options, "", Rules.Security.Common.PermitionType.Read, "")
        Rules.Security.Security_UserPermition.AddNew(p)
        Rules.Security.Common.UserInfoCurrent = Rules.Security.Security_User.CheckLogin(CInt(idUser), "pw")
        Dim enabled As Boolean = True
        Dim rows As Integer = 0
        d = New Driver().Then(Of frmWelleVel_Bank)(Sub(f)
                                                       ' All three write buttons must be disabled. Delete
                                                       ' is still pressed, and the bank must survive it.
                                                       enabled = Driver.Part(Of ToolStripItem)(f, "btnNew").Enabled OrElse Driver.Part(Of ToolStripItem)(f, "btnModify").Enabled OrElse Driver.Part(Of ToolStripItem)(f, "btnDelete").Enabled
                                                       rows = Driver.Part(Of DataGridView)(f, "DGW").RowCount
                                                       Driver.PressKey(f, Keys.Delete)
                                                       f.Close()
                                                   End Sub)
        Call New frmWelleVel_Bank().ShowDialog()
        d.Finish()
        Assert.False(enabled)
        Assert.True(rows > 0)
        ' The admin is logged in again before GetSingle and the cleanup, so those calls run with
        ' full rights.
        TestServer.LogInAdmin()
        Assert.Equal(1, Common_WelleVel_Bank.GetSingle(id).Rows.Count)
        Common_WelleVel_Bank.Delete(CInt(id))
    End Sub

    <Fact>
    Public Sub BankComboListsAndPicksBanks()
        TestServer.NewBank("Banca Combo Uno")
        Dim two As Long = TestServer.NewBank("Banca Combo Due")

        Dim combo As New Controls.ComboCommonBank
        Dim host As New Form
        host.Controls.Add(combo)
        host.Show()
        Dim changes As Integer = 0
        ' Changes are counted over the three assignments below. At least two must raise
        ' SelectedIndexChanged.
        AddHandler combo.SelectedIndexChanged, Sub(e) changes += 1
        combo.SelectedName = "Banca Combo Uno"
        Assert.Equal("Banca Combo Uno", combo.SelectedName)
        combo.SelectedValue = 999999
        ' A value that matches no bank leaves the selected name empty.
        Assert.Equal(String.Empty, combo.SelectedName)
        combo.SelectedValue = two
        Assert.Equal("Banca Combo Due", combo.SelectedName)
        Assert.True(changes >= 2)

        Dim link As LinkLabel = Driver.Part(Of LinkLabel)(combo, "btn")
        ' OnLinkClicked is invoked through reflection with the link's first Link, as a user's
        ' click on the label would raise it.
        Dim openList As Action = Sub() link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        ' Escape closes the picker without choosing, and the host must be enabled again
        ' afterwards.
        Dim d As Driver = New Driver().Then(Of frmWelleVel_Bank)(Sub(f) Driver.PressKey(f, Keys.Escape))
        openList()
        d.Finish()
        Assert.True(host.Enabled)

        ' Choosing a bank with Space in the picker sets the combo's value to that bank's id.
        d = New Driver().Then(Of frmWelleVel_Bank)(Sub(f)
                                                            Dim grid As DataGridView = Driver.Part(Of DataGridView)(f, "DGW")
                                                            grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = "Banca Combo Due").Selected = True
                                                            Driver.PressKey(grid, Keys.Space)
                                                        End Sub)
        openList()
        d.Finish()
        Assert.Equal(two, CLng(combo.SelectedValue))
        host.Close()
        ' Both banks created by this test are removed by their shared name prefix.
        For Each b As Data.Common.Common_WelleVel_BankRow In Banks().Where(Function(r) r.NameComplete.StartsWith("Banca Combo"))
            Common_WelleVel_Bank.Delete(CInt(b.Id))
        Next
    End Sub

    <Fact>
    Public Sub ThemedControlsTakeTheToolbarLook()
        Dim button As New Controls.Button
        Dim tool As New Controls.ToolStrip
        Dim status As New Controls.StatusStrip
        ' Each themed control gets a white foreground and a background image at construction.
        Assert.Equal({Drawing.Color.White, Drawing.Color.White, Drawing.Color.White}, {button.ForeColor, tool.ForeColor, status.ForeColor})
        Assert.All(New Control() {button, tool, status}, Sub(c) Assert.NotNull(c.BackgroundImage))
        Assert.Equal(FlatStyle.Popup, button.FlatStyle)
        Assert.Equal(ToolStripGripStyle.Hidden, tool.GripStyle)
        Assert.False(status.SizingGrip)
    End Sub
End Class
