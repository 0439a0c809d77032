' Builds a two-column grid of feature editors from a feature table and writes edited values back
' into that table. Column 0 holds the feature description as a label, or as a check box when
' ItemChecked is set. Column 1 holds a MultiBox whose format comes from the feature-type settings.
' Setting either Features or ItemChecked rebuilds the grid through ControlFill. Reading Features
' finds each row's editors by the row's index in the table, so the grid must have been built from
' that same table.
Imports ElsaVan.Data
Imports ElsaVan.Rules
Imports xPlanToolkit.Windows

Namespace Controls
Public Class ControlFeatureGrid
    ''' <summary>
    ''' Rows of this table are updated in place when Features is read, so the caller's table object
    ''' is changed.
    ''' </summary>
    Protected m_Features As Data.Common.Feature_Entity_DefaultDataTable
    ''' <summary>
    ''' Chooses the caption control in column 0. The getter relies on it matching the layout, which
    ''' holds because the setter rebuilds the grid.
    ''' </summary>
    Protected m_ItemChecked As Boolean = False
    Protected m_Tooltip As New ToolTip

    Public Property Features() As Data.Common.Feature_Entity_DefaultDataTable
        Get
            ' Grid row N holds the editors for table row N: the caption control in column 0 and
            ' the MultiBox in column 1.
            If Not IsNothing(m_Features) Then
                Dim multi_box As Form.MultiBox
                Dim multi_check As CheckBox
                If m_ItemChecked Then
                    For Each featurerow As Data.Common.Feature_Entity_DefaultRow In Me.m_Features
                        ' This cast to CheckBox works only because ItemChecked was true when the
                        ' grid was built, so column 0 holds check boxes.
                        multi_check = CType(ControlTable.GetControlFromPosition(0, m_Features.Rows.IndexOf(featurerow)), CheckBox)
                        If multi_check.Checked Then
                            multi_box = CType(ControlTable.GetControlFromPosition(1, m_Features.Rows.IndexOf(featurerow)), Form.MultiBox)
                            ' Editors tagged as having no feature type are skipped, so their rows
                            ' keep the stored FeatureValue.
                            If IsNothing(multi_box.Tag) Then featurerow.FeatureValue = multi_box.Value
                        Else
                            ' An unchecked feature is cleared, even when its editor shows a value;
                            ' for example, a stored "10" comes back as String.Empty.
                            featurerow.FeatureValue = String.Empty
                        End If
                    Next
                Else
                    For Each featurerow As Data.Common.Feature_Entity_DefaultRow In Me.m_Features
                        multi_box = CType(ControlTable.GetControlFromPosition(1, m_Features.Rows.IndexOf(featurerow)), Form.MultiBox)
                        If IsNothing(multi_box.Tag) Then featurerow.FeatureValue = multi_box.Value
                    Next
                End If
            End If
            Return m_Features
        End Get
        Set(ByVal value As Data.Common.Feature_Entity_DefaultDataTable)
            ' Assigning Nothing stores it, and ControlFill then leaves the existing grid
            ' untouched.
            m_Features = value
            ControlFill()
        End Set
    End Property

    Public Property ItemChecked() As Boolean
        Get
            Return m_ItemChecked
        End Get
        Set(ByVal value As Boolean)
            m_ItemChecked = value
            ' Rebuilding swaps column 0 between labels and check boxes and resets every editor to
            ' the stored values.
            ControlFill()
        End Set
    End Property

    ''' <summary>
    ''' Reads the feature-type list once, then for each feature adds a caption, an editor and a row
    ''' style. If an exception occurs it is shown in a dialog, and the grid can be left partly
    ''' filled.
    ''' </summary>
    Protected Sub ControlFill()
        Try
            If Not IsNothing(m_Features) Then

                Dim featuretypetable As Data.Setting.FeatureDataTable = Rules.Setting.Feature.GetList
                Dim featuretyperows As Data.Setting.FeatureRow()

                Dim check_feature As CheckBox
                Dim multi_box As Form.MultiBox

                Dim label_feature As Label

                ' The editors and rows of the previous table or mode make way for the new ones.
                Me.ControlTable.Controls.Clear()
                Me.ControlTable.RowStyles.Clear()
                ' The loop adds one absolute 30-pixel style per feature, matching this row count.
                Me.ControlTable.RowCount = m_Features.Rows.Count
                For Each featurerow As Data.Common.Feature_Entity_DefaultRow In m_Features.Rows
                    If m_ItemChecked Then
                        check_feature = New CheckBox
                        check_feature.Text = featurerow.FeatureDescription & ":"
                        check_feature.TextAlign = ContentAlignment.MiddleRight
                        check_feature.Dock = DockStyle.Fill
                        m_Tooltip.SetToolTip(check_feature, featurerow.FeatureDescription)
                        Me.ControlTable.Controls.Add(check_feature, 0, m_Features.Rows.IndexOf(featurerow))
                    Else
                        label_feature = New Label
                        label_feature.Text = featurerow.FeatureDescription & ":"
                        label_feature.TextAlign = ContentAlignment.MiddleRight
                        label_feature.Dock = DockStyle.Fill
                        m_Tooltip.SetToolTip(label_feature, featurerow.FeatureDescription)
                        Me.ControlTable.Controls.Add(label_feature, 0, m_Features.Rows.IndexOf(featurerow))
                    End If
                    multi_box = New Form.MultiBox
                    ' The filter uses the Id column's caption as the column name. For example, a
                    ' caption of "Id" and an IdFeature of 5 give "Id=5". Only the first match is
                    ' used.
                    featuretyperows = featuretypetable.Select(featuretypetable.IdColumn.Caption & "=" & featurerow.IdFeature)
                    ' With no type row the editor shows the error text; its Tag marks it, so reading
                    ' Features keeps the stored FeatureValue.
                    If featuretyperows.Length = 0 Then
                        multi_box.Format = xPlanToolkit.Drawing.Format.Common.Value.Text
                        multi_box.Value = "Errore: tipo non esistente"
                        multi_box.Tag = multi_box.Value
                    Else
                        ' The type row's IdType value is cast to the toolkit's value format.
                        multi_box.Format = CType(featuretyperows(0)(featuretypetable.IdTypeColumn.Caption), xPlanToolkit.Drawing.Format.Common.Value)
                        If multi_box.Format = xPlanToolkit.Drawing.Format.Common.Value.ListValue Then
                            If Me.m_ItemChecked Then
                                multi_box.ListValueEmpty = String.Empty
                            End If
                            Dim featurelistvaluetable As Data.Setting.Feature_List_ValueDataTable = Rules.Setting.Feature_List_Value.GetListFromFeature(featurerow.IdFeature)
                            For Each featurelistvaluerow As Data.Setting.Feature_List_ValueRow In featurelistvaluetable.Rows
                                Dim listitem As New System.Web.UI.WebControls.ListItem
                                ' Each list entry carries the list-value row Id as its value and
                                ' ListValue as its text. ListValueFill runs once, after all
                                ' entries are added.
                                listitem.Value = featurelistvaluerow.Id
                                listitem.Text = featurelistvaluerow.ListValue
                                multi_box.ListValue.Add(listitem)
                            Next
                            multi_box.ListValueFill()
                        End If
                        multi_box.Value = featurerow.FeatureValue
                    End If
                    multi_box.Dock = DockStyle.Fill
                    Me.ControlTable.Controls.Add(multi_box, 1, m_Features.Rows.IndexOf(featurerow))
                    ' Each row has a fixed 30-pixel height, whatever the editor's format.
                    Me.ControlTable.RowStyles.Add(New System.Windows.Forms.RowStyle(SizeType.Absolute, 30))
                Next
            End If
        Catch ex As Exception
            ' Errors from the settings lookups or from the editors are reported here instead of
            ' reaching the property setters.
            Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

End Class
End Namespace
