Imports ElsaVan.Rules.Setting
Imports Settings = ElsaVan.Rules.Setting.Common
Imports Kind = xPlanToolkit.Drawing.Format.Common.Value

Public Class SettingTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    <Fact>
    Public Sub CharacterCasingIsStored()
        ' Both values are written and read back, so a setting stuck on one value would fail.
        Settings.CharacterCasing = 1
        Assert.Equal(1, Settings.CharacterCasing)
        Settings.CharacterCasing = 0
        Assert.Equal(0, Settings.CharacterCasing)
    End Sub

    <Fact>
    Public Sub FeaturesAreAddedModifiedAndDeleted()
        ' The Text type is described as "Testo" and Integer as "Intero" once modified. The feature
        ' also appears in the full list.
        Dim id As Long = Feature.AddNew("Colore", Kind.Text)
        Dim row As Data.Setting.FeatureRow = Feature.GetSingle(id)(0)
        Assert.Equal("Colore", row.Description)
        Assert.Equal("Testo", row.Type)

        Feature.Modify("Colore esterno", Kind.Integer, id)
        Assert.Equal({"Colore esterno", "Intero"}, {Feature.GetSingle(id)(0).Description, Feature.GetSingle(id)(0).Type})
        Assert.Contains(Feature.GetList().Rows.Cast(Of Data.Setting.FeatureRow), Function(r) r.Id = id)

        Feature.Delete(CInt(id))
        Assert.Equal(0, Feature.GetSingle(id).Rows.Count)
    End Sub

    <Fact>
    Public Sub TypeChangeResetsStoredDefaults()
        ' A text default "ABS" is stored for the entity. Grant gives the permission that
        ' Feature_Entity_Default.AddNew needs.
        Dim id As Long = Feature.AddNew("Accessoriato", Kind.Text)
        Dim defaults As New Data.Common.Feature_Entity_DefaultDataTable
        defaults.AddFeature_Entity_DefaultRow(id, "Test_Type", CShort(Kind.Text), "ABS", "", "")
        TestServer.Grant("Test_Type")
        ElsaVan.Rules.Common.Feature_Entity_Default.AddNew("Test_Type", defaults)

        ' Switching to Bool resets the stored default to "False" with the description "No".
        Feature.Modify("Accessoriato", Kind.Bool, id)
        Dim stored As Data.Common.Feature_Entity_DefaultRow = ElsaVan.Rules.Common.Feature_Entity_Default.GetList("Test_Type")(0)
        Assert.Equal("False", stored.FeatureValue)
        Assert.Equal("No", stored.FeatureValueDescription)
        Assert.Equal("Si/No", Feature.GetSingle(id)(0).Type)

        Dim first As Long = Feature_List_Value.AddNew(id, "Base")
        Feature_List_Value.AddNew(id, "Lusso")
        ' Switching to List resets the default to the Id of the first list value, with that
        ' value's text as its description.
        Feature.Modify("Accessoriato", Kind.List, id)
        stored = ElsaVan.Rules.Common.Feature_Entity_Default.GetList("Test_Type")(0)
        Assert.Equal(CStr(Feature_List_Value.GetListFromFeature(id)(0).Id), stored.FeatureValue)
        Assert.Equal("Base", stored.FeatureValueDescription)

        ' The list values are removed before the feature is deleted.
        Feature_List_Value.DeleteFromFeature(id)
        Feature.Delete(CInt(id))
    End Sub

    <Fact>
    Public Sub ListValuesBelongToTheirFeature()
        ' List values come back in the order they were added.
        Dim id As Long = Feature.AddNew("Misura", Kind.List)
        Feature_List_Value.AddNew(id, "Piccola")
        Feature_List_Value.AddNew(id, "Grande")
        Dim values As Data.Setting.Feature_List_ValueDataTable = Feature_List_Value.GetListFromFeature(id)
        Assert.Equal({"Piccola", "Grande"}, values.Rows.Cast(Of Data.Setting.Feature_List_ValueRow).Select(Function(r) r.ListValue).ToArray())

        ' Modify takes the feature id, the new text and the value id. Only that value changes.
        Feature_List_Value.Modify(id, "Media", values(1).Id)
        Assert.Equal("Media", Feature_List_Value.GetSingle(values(1).Id)(0).ListValue)
        Feature_List_Value.Delete(CInt(values(0).Id))
        Assert.Equal(1, Feature_List_Value.GetListFromFeature(id).Rows.Count)
        Assert.True(Feature_List_Value.GetList().Rows.Count >= 1)

        ' DeleteFromFeature removes every value of the feature, leaving none.
        Feature_List_Value.DeleteFromFeature(id)
        Assert.Equal(0, Feature_List_Value.GetListFromFeature(id).Rows.Count)
        Feature.Delete(CInt(id))
    End Sub

    <Fact>
    Public Sub QuickBarHoldsEntities()
        ' An entity is added to the quick bar, found by IsPresent and in the list, then deleted,
        ' after which IsPresent is False.
        Quick_Bar.AddNew("Banche", "Gestione banche")
        Assert.True(Quick_Bar.IsPresent("Banche"))
        Assert.Contains(Quick_Bar.GetList().Rows.Cast(Of Data.Setting.Quick_BarRow), Function(r) r.Description = "Gestione banche")
        Quick_Bar.Delete("Banche")
        Assert.False(Quick_Bar.IsPresent("Banche"))

        ' A failing query reaches the caller as it is.
        TestServer.Sql("ALTER TABLE Quick_Bar RENAME TO Quick_Bar_Old")
        Try
            Assert.Contains("Quick_Bar", Assert.ThrowsAny(Of Exception)(Sub() Quick_Bar.IsPresent("Banche")).Message)
        Finally
            TestServer.Sql("ALTER TABLE Quick_Bar_Old RENAME TO Quick_Bar")
        End Try
    End Sub

    <Fact>
    Public Sub EntityDefaultsAreReplacedAndDescribed()
        ' One default refers to the new feature and one to a feature id that does not exist.
        ' Adding the same set twice still leaves two rows, so AddNew replaces the entity's
        ' defaults rather than appending. The unknown feature is described as "-".
        Dim id As Long = Feature.AddNew("Garanzia", Kind.Text)
        Dim defaults As New Data.Common.Feature_Entity_DefaultDataTable
        defaults.AddFeature_Entity_DefaultRow(id, "Test_Entity", CShort(Kind.Text), "2 anni", "", "")
        defaults.AddFeature_Entity_DefaultRow(999999, "Test_Entity", CShort(Kind.Text), "x", "", "")
        TestServer.Grant("Test_Entity")
        ElsaVan.Rules.Common.Feature_Entity_Default.AddNew("Test_Entity", defaults)
        ElsaVan.Rules.Common.Feature_Entity_Default.AddNew("Test_Entity", defaults)

        Dim stored As Data.Common.Feature_Entity_DefaultDataTable = ElsaVan.Rules.Common.Feature_Entity_Default.GetList("Test_Entity")
        Assert.Equal(2, stored.Rows.Count)
        Dim known As Data.Common.Feature_Entity_DefaultRow = stored.Select("IdFeature = " & id)(0)
        Assert.Equal("Garanzia", known.FeatureDescription)
        Assert.Equal("2 anni", known.FeatureValueDescription)
        Assert.Equal("-", stored.Select("IdFeature = 999999")(0)("FeatureDescription"))
        Feature.Delete(CInt(id))
    End Sub
End Class
