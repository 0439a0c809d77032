' Declares what an implementing library exposes to its caller. It names itself and supplies menu
' entries along with the forms they open. It also answers trash, license, entity, audit,
' accounting, document and deadline requests with typed data tables or dialog results. Most
' entity-level members identify a record by the same EntityName, SubEntityType and Id triple, so
' an implementation must read that triple the same way everywhere. Only signatures are fixed here;
' validation, persistence and UI behaviour are left to each implementer.
Namespace Common

    Public Interface ILibrary
        'NORMAL METHOD
        Function GetEntityName() As String
        Function GetEntityDescription() As String
        ''' <summary>
        ''' Receives a Version so an implementation can vary the returned entries by it; returning a
        ''' list lets one library contribute several menu entries at once.
        ''' </summary>
        Function GetMenuItemList(ByVal version As Version) As List(Of ListViewItem)
        ''' <summary>
        ''' Returns a Form instead of showing one, so displaying it is left to the caller; the value
        ''' argument is a plain string the implementation has to match against its own entries.
        ''' </summary>
        Function MenuItemClick(ByVal value As String) As Windows.Forms.Form

        'TRASH
        Sub UpDateFeature()
        Function TrashGetList() As Data.Common.TrashDataTable
        ''' <summary>
        ''' TrashUndo and RelationShipCheck identify a record with the same EntityName,
        ''' SubEntityType and Id triple as the entity methods below.
        ''' </summary>
        Sub TrashUndo(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long)
        Function RelationShipCheck(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As Data.Common.RelationShipDataTable

        'LICENSE
        Function LicenseGetNumber() As String
        Function LicenseCheck(ByVal ShowForm As Boolean) As Boolean
        Function LicenseSetValue( _
            ByVal EntityName As String, _
            ByVal license As String _
                ) As Boolean
        Function LicenseGetCode() As String

        Function GetTabPageOptions() As Windows.Forms.TabPage

        'ENTITY
        Function EntityGetList( _
            ByVal Filter As ElsaVan.Rules.Common.Entity.SearchFilter, _
            ByVal EntityName As String, _
            ByVal SubEntityType As String _
                ) As Data.Common.EntityDataTable
        ''' <summary>
        ''' The outcome comes back as a DialogResult rather than a Boolean, as it does for
        ''' EntityTrash and ContabilityPayment.
        ''' </summary>
        Function EntityModify( _
            ByVal EntityName As String, _
            ByVal SubEntityType As Integer, _
            ByVal Id As Long _
                ) As Windows.Forms.DialogResult
        Sub EntityDelete( _
            ByVal EntityName As String, _
            ByVal SubEntityType As Integer, _
            ByVal Id As Long _
                )
        Function EntityTrash( _
            ByVal EntityName As String, _
            ByVal SubEntityType As Integer, _
            ByVal Id As Long _
                ) As Windows.Forms.DialogResult
        Sub EntityChange( _
            ByVal EntityName As String, _
            ByVal SubEntityType As Integer, _
            ByVal IdDocument As Long, _
            ByVal OwnerDocumentId As Long, _
            ByVal Action As ElsaVan.Rules.Common.Entity.EntityChangeAction)

        'AUDITING 
        Function HystoryGetList( _
            ByVal HistoryUser As String, _
            ByVal HistoryDateFrom As DateTime, _
            ByVal HistoryDateTo As DateTime _
                ) As Data.Security.Security_UserActionDataTable

        'CONTABILITY
        Function ContabilityPeopleEntityNameGetList( _
            ByVal IdFlow As ElsaVan.Rules.Common.Contability.Flow _
            ) As Data.Common.ContabilityPeopleEntityNameDataTable
        Function ContabilityDocumentEntityNameGetList( _
            ByVal IdFlow As ElsaVan.Rules.Common.Contability.Flow, _
            ByVal PeopleEntityName As String _
            ) As Data.Common.ContabilityDocumentEntityNameDataTable
        Function ContabilityDocumentGetList( _
            ByVal filter As ElsaVan.Rules.Common.Contability.SearchFilter _
            ) As Data.Common.ContabilityDocumentDataTable
        Function ContabilityFirstNoteDocumentGetList( _
            ByVal filter As ElsaVan.Rules.Common.Contability.SearchFilter _
            ) As Data.Common.ContabilityFirstNoteDocumentDataTable
        ''' <summary>
        ''' IdDocument is an Integer in both payment methods while EntityChange takes a Long
        ''' document id, so ids beyond Integer range cannot be passed to these two.
        ''' </summary>
        Function ContabilityPayment( _
            ByVal IdDocument As Integer, _
            ByVal IdFlow As ElsaVan.Rules.Common.Contability.Flow, _
            ByVal EntityName As String, _
            ByVal EntityDescription As String, _
            ByVal SubEntityType As Integer, _
            ByVal SubEntityDescription As String, _
            ByVal EntityInfo As String, _
            ByVal Import As Double _
                ) As Windows.Forms.DialogResult
        Sub ContabilityTotalPayment( _
            ByVal IdDocument As Integer, _
            ByVal EntityName As String, _
            ByVal SubEntityType As Integer, _
            ByVal Import As Double)

        'DOCUMENT
        Function DocumentPeopleEntityNameGetList() As Data.Common.DocumentPeopleEntityNameDataTable

        'DEADLINE
        Function DeadlineGetList() As Data.Common.DeadlineDataTable

    End Interface


End Namespace
