Imports ElsaVan.Common
Imports ElsaVan.Rules.Common
Imports System.Windows.Forms

''' <summary>
''' A plug-in module as the caller would write one: PluginTests copies this assembly into a folder
''' that Rules.Library scans. Each call is written down in Calls; Relations and the answers below
''' set what the module replies.
''' </summary>
Public Class ModuleA
    Implements ILibrary

    ''' <summary>
    ''' Shared by every instance of ModuleA and ModuleB, so both modules write into one list; the
    ''' Name prefix added by Record tells them apart, as in "ModuloB.EntityTrash 5". Nothing here
    ''' clears it, so entries pile up across calls until the caller empties it.
    ''' </summary>
    Public Shared Calls As New List(Of String)
    ''' <summary>
    ''' Read by RelationShipCheck as the number of rows to return; 0 gives an empty table, and a
    ''' negative value also gives none because the For loop never runs.
    ''' </summary>
    Public Shared Relations As Integer = 0
    ''' <summary>
    ''' Keyed by module Name; EntityTrash returns DialogResult.None for any module without an entry.
    ''' </summary>
    Public Shared TrashAnswer As New Dictionary(Of String, DialogResult)
    ''' <summary>
    ''' Compared with Name in ContabilityPayment: the module whose Name equals this value answers
    ''' Abort, and every other module answers OK.
    ''' </summary>
    Public Shared PaymentAbort As String = String.Empty
    ''' <summary>
    ''' Built once when the type is first used and reused as the picture of every relationship row.
    ''' </summary>
    Private Shared ReadOnly Picture As Byte() = xPlanToolkit.Drawing.Image.Dialog.BitmapToBytes(New Drawing.Bitmap(16, 16), Drawing.Imaging.ImageFormat.Png)

    ''' <summary>
    ''' Every recorded call and every returned row is built from this value, so overriding it is all
    ''' ModuleB needs to give different output.
    ''' </summary>
    Protected Overridable ReadOnly Property Name As String
        Get
            Return "ModuloA"
        End Get
    End Property

    ''' <summary>
    ''' Prefixes the text with Name so entries from ModuleA and ModuleB can be told apart in the
    ''' shared Calls list.
    ''' </summary>
    Private Sub Record(ByVal text As String)
        Calls.Add(Name & "." & text)
    End Sub

    Public Function GetEntityName() As String Implements ILibrary.GetEntityName
        Return Name
    End Function

    Public Function GetEntityDescription() As String Implements ILibrary.GetEntityDescription
        Return "Modulo " & Name
    End Function

    ''' <summary>
    ''' Returns a single item whose Value carries the version, for example "menu-1.2" for version
    ''' 1.2, and whose LibraryMng holds this instance.
    ''' </summary>
    Public Function GetMenuItemList(ByVal version As Version) As List(Of ElsaVan.Common.ListViewItem) Implements ILibrary.GetMenuItemList
        Dim item As New ElsaVan.Common.ListViewItem
        item.IsLibrary = True
        item.Value = "menu-" & version.ToString
        item.LibraryMng = Me
        Return New List(Of ElsaVan.Common.ListViewItem) From {item}
    End Function

    ''' <summary>
    ''' Builds a new, unshown form on each call, titled with Name and the value, such as
    ''' "ModuloA:x".
    ''' </summary>
    Public Function MenuItemClick(ByVal value As String) As Form Implements ILibrary.MenuItemClick
        Return New Form With {.Text = Name & ":" & value}
    End Function

    Public Sub UpDateFeature() Implements ILibrary.UpDateFeature
        Record("UpDateFeature")
    End Sub

    Public Function TrashGetList() As Data.Common.TrashDataTable Implements ILibrary.TrashGetList
        Dim dt As New Data.Common.TrashDataTable
        ' Always returns one trash row dated today, with Name in its description.
        dt.AddTrashRow(1, Nothing, Name & " cestinato", Today, Name, "", -1, "")
        Return dt
    End Function

    ''' <summary>
    ''' Records only the entity name and id; SubEntityType does not appear in the entry.
    ''' </summary>
    Public Sub TrashUndo(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) Implements ILibrary.TrashUndo
        Record("TrashUndo " & EntityName & " " & id)
    End Sub

    Public Function RelationShipCheck(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As Data.Common.RelationShipDataTable Implements ILibrary.RelationShipCheck
        Dim dt As New Data.Common.RelationShipDataTable
        ' Row ids start at 101. For example, Relations = 2 gives rows 101 and 102, each describing
        ' this module as using the given entity and id.
        For i As Integer = 1 To Relations
            dt.AddRelationShipRow(100 + i, Picture, Name & " usa " & EntityName & " " & id, Name, "Documenti", 3, "Fattura", False)
        Next
        Return dt
    End Function

    Public Function LicenseGetNumber() As String Implements ILibrary.LicenseGetNumber
        Return Name & "-N"
    End Function

    ''' <summary>
    ''' The licence members give fixed answers: LicenseCheck and LicenseSetValue return False, and
    ''' LicenseGetCode returns an empty string.
    ''' </summary>
    Public Function LicenseCheck(ByVal ShowForm As Boolean) As Boolean Implements ILibrary.LicenseCheck
        Return False
    End Function

    Public Function LicenseSetValue(ByVal EntityName As String, ByVal license As String) As Boolean Implements ILibrary.LicenseSetValue
        Return False
    End Function

    Public Function LicenseGetCode() As String Implements ILibrary.LicenseGetCode
        Return String.Empty
    End Function

    Public Function GetTabPageOptions() As TabPage Implements ILibrary.GetTabPageOptions
        Return Nothing
    End Function

    Public Function EntityGetList(ByVal Filter As Entity.SearchFilter, ByVal EntityName As String, ByVal SubEntityType As String) As Data.Common.EntityDataTable Implements ILibrary.EntityGetList
        Dim dt As New Data.Common.EntityDataTable
        ' Returns one row with the fixed id 7, whose text joins Name and Filter.Name, so a test
        ' can see which filter reached which module.
        dt.AddEntityRow(7, Name & " " & Filter.Name, EntityName, "", "", SubEntityType)
        Return dt
    End Function

    ''' <summary>
    ''' Records all three arguments and always reports OK.
    ''' </summary>
    Public Function EntityModify(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Id As Long) As DialogResult Implements ILibrary.EntityModify
        Record("EntityModify " & EntityName & " " & SubEntityType & " " & Id)
        Return DialogResult.OK
    End Function

    Public Sub EntityDelete(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Id As Long) Implements ILibrary.EntityDelete
        Record("EntityDelete " & EntityName & " " & SubEntityType & " " & Id)
    End Sub

    Public Function EntityTrash(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Id As Long) As DialogResult Implements ILibrary.EntityTrash
        Record("EntityTrash " & Id)
        ' For example, with TrashAnswer("ModuloB") = Cancel, ModuleB returns Cancel while ModuleA
        ' returns None.
        Return If(TrashAnswer.ContainsKey(Name), TrashAnswer(Name), DialogResult.None)
    End Function

    Public Sub EntityChange(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal IdDocument As Long, ByVal OwnerDocumentId As Long, ByVal Action As Entity.EntityChangeAction) Implements ILibrary.EntityChange
        ' Action.ToString writes the enum member's name into the entry, not its number.
        Record("EntityChange " & IdDocument & " " & OwnerDocumentId & " " & Action.ToString)
    End Sub

    Public Function HystoryGetList(ByVal HistoryUser As String, ByVal HistoryDateFrom As Date, ByVal HistoryDateTo As Date) As Data.Security.Security_UserActionDataTable Implements ILibrary.HystoryGetList
        Dim dt As New Data.Security.Security_UserActionDataTable
        ' Dates the single row with HistoryDateFrom; HistoryDateTo is not used.
        dt.AddSecurity_UserActionRow(1, Nothing, Name, Name, "", -1, "", HistoryUser, "Inserimento", 0, HistoryDateFrom, False)
        Return dt
    End Function

    Public Function ContabilityPeopleEntityNameGetList(ByVal IdFlow As Contability.Flow) As Data.Common.ContabilityPeopleEntityNameDataTable Implements ILibrary.ContabilityPeopleEntityNameGetList
        Dim dt As New Data.Common.ContabilityPeopleEntityNameDataTable
        dt.AddContabilityPeopleEntityNameRow(Name & "_Clienti", IdFlow.ToString, Nothing)
        Return dt
    End Function

    Public Function ContabilityDocumentEntityNameGetList(ByVal IdFlow As Contability.Flow, ByVal PeopleEntityName As String) As Data.Common.ContabilityDocumentEntityNameDataTable Implements ILibrary.ContabilityDocumentEntityNameGetList
        Dim dt As New Data.Common.ContabilityDocumentEntityNameDataTable
        dt.AddContabilityDocumentEntityNameRow(Name & "_Fatture", PeopleEntityName, "1", "")
        Return dt
    End Function

    Public Function ContabilityDocumentGetList(ByVal filter As Contability.SearchFilter) As Data.Common.ContabilityDocumentDataTable Implements ILibrary.ContabilityDocumentGetList
        Dim dt As New Data.Common.ContabilityDocumentDataTable
        ' The row is filled by column name after NewRow, so only EntityName and PeopleEntityName
        ' are set and the other columns keep their defaults.
        Dim row As DataRow = dt.NewRow
        row("EntityName") = Name
        row("PeopleEntityName") = filter.People
        dt.Rows.Add(row)
        Return dt
    End Function

    Public Function ContabilityFirstNoteDocumentGetList(ByVal filter As Contability.SearchFilter) As Data.Common.ContabilityFirstNoteDocumentDataTable Implements ILibrary.ContabilityFirstNoteDocumentGetList
        Dim dt As New Data.Common.ContabilityFirstNoteDocumentDataTable
        Dim row As DataRow = dt.NewRow
        row("EntityName") = Name
        dt.Rows.Add(row)
        Return dt
    End Function

    Public Function ContabilityPayment(ByVal IdDocument As Integer, ByVal IdFlow As Contability.Flow, ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityType As Integer, ByVal SubEntityDescription As String, ByVal EntityInfo As String, ByVal Import As Double) As DialogResult Implements ILibrary.ContabilityPayment
        Record("ContabilityPayment " & IdDocument & " " & Import)
        ' For example, with PaymentAbort = "ModuloA", ModuleA returns Abort and ModuleB returns
        ' OK; both record the call first.
        Return If(PaymentAbort = Name, DialogResult.Abort, DialogResult.OK)
    End Function

    Public Sub ContabilityTotalPayment(ByVal IdDocument As Integer, ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Import As Double) Implements ILibrary.ContabilityTotalPayment
        ' Only records the call; it returns nothing for a test to check except the Calls entry.
        Record("ContabilityTotalPayment " & IdDocument & " " & Import)
    End Sub

    Public Function DocumentPeopleEntityNameGetList() As Data.Common.DocumentPeopleEntityNameDataTable Implements ILibrary.DocumentPeopleEntityNameGetList
        Dim dt As New Data.Common.DocumentPeopleEntityNameDataTable
        dt.AddDocumentPeopleEntityNameRow(Name & "_Fornitori", "", Nothing)
        Return dt
    End Function

    Public Function DeadlineGetList() As Data.Common.DeadlineDataTable Implements ILibrary.DeadlineGetList
        Dim dt As New Data.Common.DeadlineDataTable
        dt.AddDeadlineRow(1, Nothing, Today, Name & " scadenza", Name, "", -1, "", "Pagamento")
        Return dt
    End Function
End Class

''' <summary>
''' Inherits every member of ModuleA and the same shared fields; only Name differs, so its entries
''' and rows carry "ModuloB".
''' </summary>
Public Class ModuleB
    Inherits ModuleA

    Protected Overrides ReadOnly Property Name As String
        Get
            Return "ModuloB"
        End Get
    End Property
End Class
