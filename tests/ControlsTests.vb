Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports ElsaVan.Rules.Setting
Imports Kind = xPlanToolkit.Drawing.Format.Common.Value
Imports MultiBox = xPlanToolkit.Windows.Form.MultiBox

''' <summary>
''' The constructor creates a Text feature, a Bool feature and a List feature with two list values,
''' and shows a host form for the controls under test. Dispose removes all three features and their
''' values, so each test starts from the same store.
''' </summary>
Public Class ControlsTests
    Implements IDisposable

    Private ReadOnly Host As New Form
    ''' <summary>
    ''' These hold the ids of the features this instance created. Dispose uses them to delete
    ''' exactly those features.
    ''' </summary>
    Private ReadOnly Colore, Optional_, Misura As Long
    Private ReadOnly Grande As Long

    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
        Colore = Feature.AddNew("Colore", Kind.Text)
        Optional_ = Feature.AddNew("Optional", Kind.Bool)
        Misura = Feature.AddNew("Misura", Kind.List)
        Feature_List_Value.AddNew(Misura, "Piccola")
        Feature_List_Value.AddNew(Misura, "Grande")
        ' This is the Id of the "Grande" list value. The tests below give a List feature its value
        ' as this id in text form, for example CStr(Grande).
        Grande = Feature_List_Value.GetListFromFeature(Misura).Cast(Of Data.Setting.Feature_List_ValueRow).Single(Function(r) r.ListValue = "Grande").Id
        ' The host is shown so the controls added later are created and visible. Driver.Find skips
        ' controls that are not visible.
        Host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Dispose()
        ' Each feature's list values are removed before the feature that owns them.
        For Each id As Long In {Colore, Optional_, Misura}
            Feature_List_Value.DeleteFromFeature(id)
            Feature.Delete(CInt(id))
        Next
    End Sub

    <Fact>
    Public Sub FeatureDefaultsAreInsertedEditedAndDeleted()
        Dim panel As New Controls.FeatureEntityDefaultPanel
        Dim grid As New Controls.FeatureEntityDefaultGrid
        Host.Controls.AddRange({grid, panel})
        ' The grid is linked to the panel, so pressing the panel's insert button adds to or
        ' updates the grid's Features table.
        grid.FeaturePanel = panel
        grid.EntityName = "Auto"
        grid.Features = New Data.Common.Feature_Entity_DefaultDataTable
        Dim combo As xPlanToolkit.Windows.Form.ComboBox = Driver.Part(Of xPlanToolkit.Windows.Form.ComboBox)(panel, "cmbFeature")
        Dim value As MultiBox = Driver.Part(Of MultiBox)(panel, "txtValue")
        Dim insert As System.Windows.Forms.Button = Driver.Part(Of System.Windows.Forms.Button)(panel, "btnInsert")

        ' Choosing a feature switches the value editor to that feature's kind. Picking Misura must
        ' turn it into a list editor.
        combo.FindByText("Misura")
        Assert.Equal(Kind.List, value.Format)
        ' A List value is set as the id of the chosen list value, not as its text.
        value.Value = CStr(Grande)
        insert.PerformClick()
        combo.FindByText("Optional")
        value.Value = "True"
        insert.PerformClick()
        combo.FindByText("Colore")
        value.Value = "Rosso"
        insert.PerformClick()
        ' The rows are keyed by feature description, and each is joined as
        ' value/description/entity name so one comparison covers all three columns.
        Dim rows = grid.Features.Cast(Of Data.Common.Feature_Entity_DefaultRow).ToDictionary(Function(r) r.FeatureDescription, Function(r) r.FeatureValue & "/" & r.FeatureValueDescription & "/" & r.EntityName)
        Assert.Equal("" & Grande & "/Grande/Auto", rows("Misura"))
        ' A Bool value stored as "True" is described as "Si", while a Text value such as "Rosso"
        ' is its own description.
        Assert.Equal("True/Si/Auto", rows("Optional"))
        Assert.Equal("Rosso/Rosso/Auto", rows("Colore"))

        ' The Driver is built before the click, so its timer can press OK on the toolkit message
        ' box while the click waits in that box's modal loop. Seen then holds the box's title and
        ' label text.
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        combo.FindByText("Colore")
        insert.PerformClick()
        d.Finish()
        Assert.Contains("Caratteristica: Colore, già presente.", d.Seen.Single())

        Dim dgw As DataGridView = Driver.Part(Of DataGridView)(grid, "DGW")
        ' Cell 0 holds the feature id. Choosing Modify on the selected row loads its value into
        ' the panel and locks the feature combo, so only the value can change.
        dgw.Rows.Cast(Of DataGridViewRow).Single(Function(r) CLng(r.Cells(0).Value) = Colore).Selected = True
        Driver.Part(Of ToolStripItem)(grid, "contextGridModify").PerformClick()
        Assert.False(combo.Enabled)
        Assert.Equal("Rosso", value.Value)
        value.Value = "Blu"
        ' In modify mode, insert updates the existing Colore row instead of adding one, then
        ' unlocks the combo.
        insert.PerformClick()
        Assert.Equal("Blu", grid.Features.Select("IdFeature = " & Colore)(0)("FeatureValueDescription"))
        Assert.True(combo.Enabled)

        dgw.Rows.Cast(Of DataGridViewRow).Single(Function(r) CLng(r.Cells(0).Value) = Optional_).Selected = True
        Driver.Part(Of ToolStripItem)(grid, "contextGridDelete").PerformClick()
        ' Deleting Optional from the three inserted rows leaves Misura and Colore, so the count is
        ' 2.
        Assert.Equal(2, grid.Features.Rows.Count)
    End Sub

    <Fact>
    Public Sub FeatureGridEditsEachFeatureWithItsEditor()
        Dim table As New Data.Common.Feature_Entity_DefaultDataTable
        table.AddFeature_Entity_DefaultRow(Colore, "Auto", 0, "Rosso", "Colore", "")
        table.AddFeature_Entity_DefaultRow(Misura, "Auto", 0, CStr(Grande), "Misura", "")
        table.AddFeature_Entity_DefaultRow(Optional_, "Auto", 0, "True", "Optional", "")
        ' Id 999999 belongs to no created feature. It shows how the grid treats a row whose
        ' feature is missing from the store.
        table.AddFeature_Entity_DefaultRow(999999, "Auto", 0, "x", "Sparita", "")
        Dim grid As New Controls.ControlFeatureGrid
        Host.Controls.Add(grid)
        grid.Features = table

        Dim cells As TableLayoutPanel = Driver.Part(Of TableLayoutPanel)(grid, "ControlTable")
        ' Column 1 of ControlTable holds one MultiBox per row, in table order. Column 0 holds the
        ' check boxes used in checked mode.
        Dim editors As MultiBox() = Enumerable.Range(0, 4).Select(Function(i) CType(cells.GetControlFromPosition(1, i), MultiBox)).ToArray()
        ' The unknown feature falls back to a Text editor.
        Assert.Equal({Kind.Text, Kind.List, Kind.Bool, Kind.Text}, editors.Select(Function(m) m.Format).ToArray())
        Assert.Equal("Grande", editors(1).ListValueSelected)
        ' The editor of the unknown feature shows an error text, while its row still keeps "x".
        Assert.Equal("Errore: tipo non esistente", editors(3).Value)
        ' Typing into an editor writes straight back into the bound row, and the next assertion
        ' reads that row.
        editors(0).Value = "Verde"
        Assert.Equal({"Verde", CStr(Grande), "True", "x"}, grid.Features.Rows.Cast(Of Data.Common.Feature_Entity_DefaultRow).Select(Function(r) r.FeatureValue).ToArray())

        ' The next record's table, then the checked mode, rebuild the same grid.
        Dim second As New Data.Common.Feature_Entity_DefaultDataTable
        second.AddFeature_Entity_DefaultRow(Colore, "Auto", 1, "Blu", "Colore", "")
        grid.Features = second
        Assert.Equal("Blu", grid.Features(0).FeatureValue)

        ' In checked mode, after the second row's box is checked, only that row keeps its value
        ' and the other rows read as empty strings.
        grid.ItemChecked = True
        grid.Features = table
        CType(cells.GetControlFromPosition(0, 1), CheckBox).Checked = True
        Assert.Equal({"", CStr(Grande), "", ""}, grid.Features.Rows.Cast(Of Data.Common.Feature_Entity_DefaultRow).Select(Function(r) r.FeatureValue).ToArray())
    End Sub

    ''' <summary>
    ''' A minimal editor service for calling a UITypeEditor outside a designer. GetService returns
    ''' this object for any requested type, ShowDialog opens the form modally so Driver steps can
    ''' act on it, and the drop-down members do nothing because ItemsEditor is modal.
    ''' </summary>
    Private Class EditorService
        Implements IServiceProvider, IWindowsFormsEditorService

        Public Function GetService(ByVal serviceType As Type) As Object Implements IServiceProvider.GetService
            Return Me
        End Function

        Public Function ShowDialog(ByVal dialog As Form) As DialogResult Implements IWindowsFormsEditorService.ShowDialog
            Return dialog.ShowDialog()
        End Function

        Public Sub CloseDropDown() Implements IWindowsFormsEditorService.CloseDropDown
        End Sub

        Public Sub DropDownControl(ByVal control As Control) Implements IWindowsFormsEditorService.DropDownControl
        End Sub
    End Class

    <Fact>
    Public Sub SearchGridFiltersCollapsesAndEditsItsItems()
        Dim search As New Controls.SearchGrid.SearchGrid
        Host.Controls.Add(search)
        Dim types As New DataTable
        types.Columns.Add("Id")
        types.Columns.Add("Name")
        types.Rows.Add("1", "Privato")
        types.Rows.Add("2", "Azienda")
        search.InsertItem("Nome", "Name", "Ro")
        ' The second item is a list filter over the types table, matched on its Id column.
        search.InsertItem("Tipo", "Name", "", Kind.List, types, "Id")
        Dim filters As List(Of Controls.SearchGrid.Item) = Nothing
        ' FilterChanged passes the whole item list, which is kept for the assertions.
        AddHandler search.FilterChanged, Sub(items) filters = items

        Dim top As Panel = Driver.Part(Of Panel)(search, "pnlTop")
        Dim toggle As System.Windows.Forms.Button = Driver.Part(Of System.Windows.Forms.Button)(search, "btnPanel")
        ' The search grid starts collapsed, showing only the top panel.
        Assert.Equal(top.Height, search.Height)
        toggle.PerformClick()
        ' Expanded height is 30 per item, times two items, plus the top panel's height plus 4.
        ' With a 30-pixel top panel, for example, that gives 94.
        Assert.Equal(2 * 30 + top.Height + 4, search.Height)
        Assert.Equal(0, toggle.ImageIndex)

        ' Find returns the first visible TextBox, the editor of the "Nome" item. Setting its text
        ' raises FilterChanged with that value in the first item.
        Driver.Find(Of TextBox)(Driver.Part(Of TableLayoutPanel)(search, "ControlTable")).Text = "Rossi"
        Assert.Equal({"Rossi", ""}, filters.Select(Function(i) i.FieldValue).ToArray())
        search.SetItemValue(1, "2")
        Assert.Equal("2", filters(1).FieldValue)
        ' An item's ToString returns its caption.
        Assert.Equal("Tipo", filters(1).ToString())
        toggle.PerformClick()
        Assert.Equal(top.Height, search.Height)
        Assert.Equal(1, toggle.ImageIndex)

        Dim editor As New Controls.SearchGrid.ItemsEditor
        Assert.Equal(Drawing.Design.UITypeEditorEditStyle.Modal, editor.GetEditStyle(Nothing))
        Dim d As New Driver
        ' The steps run in order. Add opens an item form. OK with empty fields raises a standard
        ' message box, which is closed and recorded. The caption and field name are then filled
        ' and confirmed, and the items editor is confirmed last.
        d.Then(Of Controls.SearchGrid.frmItemsEditor)(Sub(f) Driver.Part(Of System.Windows.Forms.Button)(f, "btnAdd").PerformClick())
        d.Then(Of Controls.SearchGrid.frmItem)(Sub(f) Driver.Part(Of System.Windows.Forms.Button)(f, "btnOK").PerformClick())
        d.CloseMessageBox()
        d.Then(Of Controls.SearchGrid.frmItem)(Sub(f)
                                                   Driver.Part(Of TextBox)(f, "txtCaption").Text = "Città"
                                                   Driver.Part(Of TextBox)(f, "txtName").Text = "City"
                                                   Driver.Part(Of System.Windows.Forms.Button)(f, "btnOK").PerformClick()
                                               End Sub)
        d.Then(Of Controls.SearchGrid.frmItemsEditor)(Sub(f) Driver.Part(Of System.Windows.Forms.Button)(f, "btnOK").PerformClick())
        ' EditValue blocks in EditorService.ShowDialog while the Driver works through its steps.
        ' It starts from a list holding only the "Nome" item.
        Dim edited = CType(editor.EditValue(Nothing, New EditorService, New List(Of Controls.SearchGrid.Item) From {filters(0)}), List(Of Controls.SearchGrid.Item))
        d.Finish()
        Assert.Equal({"Nome", "Città"}, edited.Select(Function(i) i.Caption).ToArray())
        Assert.Equal("City", edited(1).DisplayMember)
        ' Only the standard message box adds to Seen, so exactly one validation message was shown.
        Assert.Single(d.Seen)
    End Sub
End Class
