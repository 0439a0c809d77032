' Keeps the firm's identity details in the Firm element of the setup XML file and turns them into
' a one-row report table. Each module property reads or writes a single node, loading the whole
' file on every get and saving it again on every set, so nothing is cached. The Item class takes a
' snapshot of every property through Load and writes it back through Save, and GetDT builds on
' that snapshot plus the logo image. The logo lives in a Logo folder under the server path:
' LogoCopy places a file there, and LogoFileName must then name it for LogoPath and Logo to find
' it.
Imports System.Xml
Imports ElsaVan.Rules.Security.Common
Imports xPlanToolkit.Drawing

Namespace Rules.Setup
''' <summary>
''' Module members are shared, so the Firm.Name style calls inside Item reach these properties. Each
''' getter walks DocumentElement, then Firm, then the child node. XmlElement's indexer returns
''' Nothing for a missing child, so a setup file lacking any of these nodes makes the access throw a
''' NullReferenceException.
''' </summary>
Public Module Firm

    ''' <summary>
    ''' Builds a one-row table for reports. Any exception, including one from reading the logo,
    ''' is shown and returns an empty table with zero rows instead of a partly filled row, so callers
    ''' must handle the no-rows case.
    ''' </summary>
    Public Function GetDT() As ElsaVan.Data.Common.Setup_FirmDataTable

        Try
            Dim DT As New ElsaVan.Data.Common.Setup_FirmDataTable
            Dim DR As ElsaVan.Data.Common.Setup_FirmRow
            DR = DT.NewRow

            Dim Item As New Item
            ' Load reads 22 values, each through its own load of the setup file; the Logo read
            ' below loads the file a 23rd time.
            Item.Load()

            ' Address and Office go through the toolkit's Complete property, so the row holds one
            ' combined string for each rather than their six separate parts.
            DR.Name = Item.Name
            DR.Address = Item.Address.Complete
            DR.CCIAA = Item.CCIAA
            DR.Email = Item.Email
            DR.Fax = Item.Fax
            DR.FiscalCode = Item.FiscalCode
            DR.Office = Item.Office.Complete
            DR.Phone = Item.Phone
            DR.PIVA = Item.PIVA
            DR.RI = Item.RI
            DR.Web = Item.Web
            ' Logo resolves the file through LogoPath, which reads LogoFileName from the setup
            ' file again rather than using Item.LogoFileName. The Using block disposes the image
            ' once it has been turned into PNG bytes for the row. DirectCast raises
            ' InvalidCastException if the loaded image is not a Bitmap, and that lands in the
            ' Catch.
            Using LogoImage As System.Drawing.Image = Logo
                DR.Logo = xPlanToolkit.Drawing.Image.Dialog.BitmapToBytes(DirectCast(LogoImage, Bitmap), Imaging.ImageFormat.Png)
            End Using

            DT.Rows.Add(DR)

            Return DT
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
            Return New ElsaVan.Data.Common.Setup_FirmDataTable
        End Try


    End Function


    ''' <summary>
    ''' A detached snapshot of the module properties: changing its fields writes nothing until Save
    ''' is called. Address and Office are Nothing until Load runs or the caller assigns them. Save
    ''' dereferences both, so calling Save on a fresh Item throws right after Name has been written.
    ''' </summary>
    Public Class Item
        Public Name As String
        Public Address As xPlanToolkit.Windows.Form.AddressBox.Item
        Public Office As xPlanToolkit.Windows.Form.AddressBox.Item
        Public Phone As String
        Public Fax As String
        Public PIVA As String
        Public FiscalCode As String
        Public Email As String
        Public Web As String
        Public RI As String
        Public CCIAA As String
        ''' <summary>
        ''' Holds only a file name; LogoPath joins it to the Logo folder.
        ''' </summary>
        Public LogoFileName As String

        ''' <summary>
        ''' Each assignment is a separate property get, so the snapshot comes from 22 independent
        ''' loads of the setup file rather than one read.
        ''' </summary>
        Public Sub Load()

            Name = Firm.Name

            ' Six separate reads feed one toolkit address object; Save later splits it back into
            ' the same six nodes through its Name, Number, Code, City, Country and Province
            ' members.
            Address = New xPlanToolkit.Windows.Form.AddressBox.Item( _
                Firm.AddressName, _
                Firm.AddressNumber, _
                Firm.AddressCode, _
                Firm.AddressCity, _
                Firm.AddressCountry, _
                Firm.AddressProvince)

            Office = New xPlanToolkit.Windows.Form.AddressBox.Item( _
                Firm.OfficeName, _
                Firm.OfficeNumber, _
                Firm.OfficeCode, _
                Firm.OfficeCity, _
                Firm.OfficeCountry, _
                Firm.OfficeProvince)

            Phone = Firm.Phone
            Fax = Firm.Fax
            PIVA = Firm.PIVA
            FiscalCode = Firm.FiscalCode
            Email = Firm.Email
            Web = Firm.Web
            RI = Firm.RI
            CCIAA = Firm.CCIAA
            LogoFileName = Firm.LogoFileName

        End Sub

        ''' <summary>
        ''' Every assignment goes through a module setter, so Save performs 22 permission checks and
        ''' 22 load-and-save cycles of the file. If one of them throws, the fields assigned before
        ''' it are already on disk and the rest keep their old values.
        ''' </summary>
        Public Sub Save()

            Firm.Name = Name

            Firm.AddressName = Address.Name
            Firm.AddressNumber = Address.Number
            Firm.AddressCode = Address.Code
            Firm.AddressCity = Address.City
            Firm.AddressCountry = Address.Country
            Firm.AddressProvince = Address.Province

            Firm.OfficeName = Office.Name
            Firm.OfficeNumber = Office.Number
            Firm.OfficeCode = Office.Code
            Firm.OfficeCity = Office.City
            Firm.OfficeCountry = Office.Country
            Firm.OfficeProvince = Office.Province

            Firm.Phone = Phone
            Firm.Fax = Fax
            Firm.PIVA = PIVA
            Firm.FiscalCode = FiscalCode
            Firm.Email = Email
            Firm.Web = Web
            Firm.RI = RI
            Firm.CCIAA = CCIAA
            Firm.LogoFileName = LogoFileName

        End Sub

    End Class


    ''' <summary>
    ''' Get and Set follow the pattern every property below repeats. The getter loads the file and
    ''' returns the node's InnerText. The setter loads the file, changes that one node and saves the
    ''' whole document back.
    ''' </summary>
    Public Property Name() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Name").InnerText
        End Get
        Set(ByVal Value As String)
            ' Runs before the file is opened, so an exception from it leaves the file unchanged.
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Name").InnerText = Value
            ' Writes back the whole document as it was just loaded, so a change another writer
            ' saved after that load is overwritten.
            Document.Save(setupXml)
            ' Clearing the local only drops the reference; the document would be unreachable once
            ' the setter returns anyway.
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' The Address group sits one level deeper, under Firm/Address, and Item.Load combines its six
    ''' nodes into one address object.
    ''' </summary>
    Public Property AddressName() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("Name").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("Name").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    ''' <summary>
    ''' Like every field here, the number is stored and returned as a String, so any text is
    ''' accepted.
    ''' </summary>
    Public Property AddressNumber() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("Number").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("Number").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property AddressCode() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("Code").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("Code").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property AddressCity() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("City").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("City").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property AddressCountry() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("Country").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("Country").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property AddressProvince() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Address").Item("Province").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Address").Item("Province").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' The Office nodes mirror the Address ones under Firm/Office and feed Item.Office in the same
    ''' order: Name, Number, Code, City, Country, Province.
    ''' </summary>
    Public Property OfficeName() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("Name").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("Name").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property OfficeNumber() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("Number").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("Number").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property OfficeCode() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("Code").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("Code").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property OfficeCity() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("City").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("City").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property OfficeCountry() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("Country").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("Country").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property
    Public Property OfficeProvince() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Office").Item("Province").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Office").Item("Province").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' From here on the nodes are direct children of Firm again, one level above the Address and
    ''' Office groups.
    ''' </summary>
    Public Property Phone() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Phone").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Phone").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property Fax() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Fax").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Fax").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned as plain text; the setter writes whatever it is given without checking
    ''' its format.
    ''' </summary>
    Public Property PIVA() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("PIVA").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("PIVA").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property FiscalCode() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("FiscalCode").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("FiscalCode").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property Email() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Email").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Email").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property Web() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("Web").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("Web").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property RI() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("RI").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("RI").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    Public Property CCIAA() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("CCIAA").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("CCIAA").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' Setting this only rewrites the stored name; no file is copied or checked. LogoPath and Logo
    ''' then point at whatever file of that name is in the Logo folder.
    ''' </summary>
    Public Property LogoFileName() As String
        Get
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Return Document.DocumentElement.Item("Firm").Item("LogoFileName").InnerText
        End Get
        Set(ByVal Value As String)
            HavePermission(Entity_Options, PermitionType.Write)
            Dim Document As New XmlDocument
            Document.Load(setupXml)
            Document.DocumentElement.Item("Firm").Item("LogoFileName").InnerText = Value
            Document.Save(setupXml)
            Document = Nothing
        End Set
    End Property

    ''' <summary>
    ''' Each access asks FromFile for the image again; GetDT disposes what it receives with Using.
    ''' </summary>
    Public ReadOnly Property Logo() As System.Drawing.Image
        Get
            Return xPlanToolkit.Drawing.Image.Dialog.FromFile(LogoPath)
        End Get
    End Property

    ''' <summary>
    ''' Example: with ServerPath "D:\Srv" and LogoFileName "logo.png", the result is
    ''' "D:\Srv\Logo\logo.png". Path.Combine returns its second part alone when that part is rooted,
    ''' so a stored absolute path replaces the folder entirely.
    ''' </summary>
    Public ReadOnly Property LogoPath() As String
        Get
            Dim ret As String = IO.Path.Combine(ElsaVan.Rules.Setting.SettingArchive.ServerPath, "Logo")
            ret = IO.Path.Combine(ret, LogoFileName)
            Return ret
        End Get
    End Property

    ''' <summary>
    ''' Copies into the Logo folder under the source's own name but leaves LogoFileName untouched,
    ''' so LogoFileName must also be set to sourceFileName.Name for Logo to load the copy. CopyTo
    ''' throws DirectoryNotFoundException if the Logo folder does not exist.
    ''' </summary>
    Public Sub LogoCopy(ByVal sourceFileName As IO.FileInfo)
        Dim DestFileName As String = IO.Path.Combine(ElsaVan.Rules.Setting.SettingArchive.ServerPath, "Logo")
        DestFileName = IO.Path.Combine(DestFileName, sourceFileName.Name)
        ' The True argument permits overwriting, so a same-named file in the Logo folder is
        ' replaced without warning, and if LogoFileName already names it, Logo returns the new
        ' image at once.
        sourceFileName.CopyTo(DestFileName, True)
    End Sub

End Module
End Namespace
