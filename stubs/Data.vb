' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its data helpers and typed tables.
Namespace xPlanToolkit.Common.DataTable
    Public Class Utility
        ''' <summary>Copies the values of the columns that the two rows share.</summary>
        Public Shared Sub CopyRow(ByVal source As DataRow, ByVal destination As DataRow, ByVal destinationTable As System.Data.DataTable)
            For Each c As DataColumn In destinationTable.Columns
                If source.Table.Columns.Contains(c.ColumnName) AndAlso Not c.ReadOnly Then destination(c.ColumnName) = source(c.ColumnName)
            Next
        End Sub
    End Class
End Namespace

Namespace xPlanToolkit.Security.Data
    ''' <summary>The user table without the password: Id and user name.</summary>
    Public Class Security_UserDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("Security_User")
            Columns.Add("Id", GetType(Integer))
            Columns.Add("Username", GetType(String))
        End Sub

        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Columns("Id")
            End Get
        End Property

        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                Return Columns("Username")
            End Get
        End Property
    End Class
End Namespace

Namespace xPlanToolkit.Common.Controls.FiscalCodeBox
    Public Class FiscalCodeBoxData
        ''' <summary>The city codes of the fiscal code: Code, Name, Province.</summary>
        Public Class CityCodeDataTable
            Inherits System.Data.DataTable

            Public Sub New()
                MyBase.New("CityCode")
                Columns.Add("Code", GetType(String))
                Columns.Add("Name", GetType(String))
                Columns.Add("Province", GetType(String))
            End Sub

            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Columns("Name")
                End Get
            End Property
        End Class
    End Class
End Namespace

Namespace xPlanToolkit.SQL
    Public Class QueryFormat
        ''' <summary>A date literal that SQLite compares rightly with the ISO dates Mono.Data.Sqlite stores.</summary>
        Public Shared Function DateTime(ByVal value As Date) As String
            Return "'" & value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
        End Function
    End Class
End Namespace
