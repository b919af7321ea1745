' Maps one row of the dbo.VRP_COMPANY table to a plain object for LINQ to SQL, with one property
' per column. Each Column attribute names its private field through Storage. When a DataContext
' builds an object from a query result, it writes those fields directly, so the property setters
' run only for assignments made by application code. The setters have no logic beyond skipping an
' assignment when the new value equals the stored one. They raise no change notifications, so
' detecting edits depends on the DataContext comparing current field values with the values it
' originally read. No property reads or writes any other, so they can be set in any order.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' The table name is schema-qualified and used as given in generated SQL, so queries against this
''' type always target dbo.VRP_COMPANY. The class declares no constructor, so the compiler supplies
''' the public parameterless one that LINQ to SQL needs to create instances for each row.
''' </summary>
<Table(Name:="dbo.VRP_COMPANY")> _
Public Class VRP_COMPANY
    ''' <summary>
    ''' Class-level Dim fields are Private; the mapping reaches them only through the Storage
    ''' strings on the properties below. Renaming a field without renaming its Storage string breaks
    ''' the mapping at run time rather than at compile time.
    ''' </summary>
    Dim _COMPANYAddress1 As String
    Dim _COMPANYAddress2 As String
    Dim _COMPANYAddress3 As String
    Dim _COMPANYBillingAddress1 As String
    Dim _COMPANYBillingAddress2 As String
    Dim _COMPANYBillingAddress3 As String
    Dim _COMPANYBillingCity As String
    Dim _COMPANYBillingCountry As String
    Dim _COMPANYBillingState As String
    Dim _COMPANYBillingZIPCode As String
    Dim _COMPANYCity As String
    Dim _COMPANYCompany As String
    Dim _COMPANYCompanyDescription As String
    ''' <summary>
    ''' Guid, Date and Boolean fields are non-nullable value types, matching the NOT NULL columns. A
    ''' new instance therefore starts with Guid.Empty, Date.MinValue and False instead of an absent
    ''' value.
    ''' </summary>
    Dim _COMPANYCOMPANYID As Guid
    Dim _COMPANYCountry As String
    ''' <summary>
    ''' Date.MinValue is year 1, which is earlier than the SQL Server DateTime range that begins in
    ''' 1753. A new row needs this set to a real date before it reaches the database, or the value
    ''' cannot be stored.
    ''' </summary>
    Dim _COMPANYCreateDate As Date
    Dim _COMPANYCustomerID As String
    Dim _COMPANYDivision As String
    ''' <summary>
    ''' Nullable(Of T) fields correspond to the columns declared without NOT NULL; Nothing in them
    ''' stands for a database NULL.
    ''' </summary>
    Dim _COMPANYEditDate As Nullable(Of Date)
    Dim _COMPANYExtension As String
    Dim _COMPANYFaxExtension As String
    Dim _COMPANYFaxPhone As String
    Dim _COMPANYHasDivisions As Boolean
    Dim _COMPANYHierarchyLevel As Nullable(Of Integer)
    Dim _COMPANYID_Status As String
    Dim _COMPANYImportDate As Nullable(Of Date)
    Dim _COMPANYIndustry As String
    Dim _COMPANYLastEditedBy As String
    Dim _COMPANYNumberOfEmployees As Nullable(Of Integer)
    ''' <summary>
    ''' Unlike the row's own identifier, this Guid is nullable, so a row can carry no value here at
    ''' all.
    ''' </summary>
    Dim _COMPANYPARENTCOMPANYID As Nullable(Of Guid)
    Dim _COMPANYPhone As String
    Dim _COMPANYPrivateCompany As Boolean
    Dim _COMPANYQUERYVERSIONID As Guid
    Dim _COMPANYRecordCreator As String
    Dim _COMPANYRecordManager As String
    Dim _COMPANYReferredBy As String
    Dim _COMPANYRegion As String
    ''' <summary>
    ''' Decimal is used rather than Double so that amounts keep exact decimal digits between .NET
    ''' and the Decimal(18,2) column.
    ''' </summary>
    Dim _COMPANYRevenue As Nullable(Of Decimal)
    Dim _COMPANYShippingAddress1 As String
    Dim _COMPANYShippingAddress2 As String
    Dim _COMPANYShippingAddress3 As String
    Dim _COMPANYShippingCity As String
    Dim _COMPANYShippingCountry As String
    Dim _COMPANYShippingState As String
    Dim _COMPANYShippingZIPCode As String
    Dim _COMPANYSICCode As String
    Dim _COMPANYState As String
    Dim _COMPANYTerritory As String
    Dim _COMPANYTickerSymbol As String
    Dim _COMPANYToll_FreeExtension As String
    Dim _COMPANYToll_FreePhone As String
    Dim _COMPANYWebSite As String
    Dim _COMPANYZIPCode As String

#Region "Columns"
    ''' <summary>
    ''' The column Name contains spaces and must match the database column exactly. LINQ to SQL
    ''' brackets it when building SQL, so the property name can differ from it freely.
    ''' </summary>
    <Column(Storage:="_COMPANYAddress1", Name:="COMPANY Address 1", DbType:="NVarChar(256)")> _
    Public Property COMPANYAddress1() As String
        Get
            Return Me._COMPANYAddress1
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals(String, String) overload compares ordinally and
            ' case-sensitively and accepts Nothing on either side. For example, "Elm St" assigned
            ' over "ELM ST" counts as different and replaces the stored value, while Nothing over
            ' Nothing leaves the field untouched.
            If (String.Equals(Me._COMPANYAddress1, value) = False) Then
                Me._COMPANYAddress1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(256) appears only in the mapping metadata; the setter checks no length. A longer
    ''' string is held in the object unchanged, and the limit is enforced only by the database when
    ''' the row is written.
    ''' </summary>
    <Column(Storage:="_COMPANYAddress2", Name:="COMPANY Address 2", DbType:="NVarChar(256)")> _
    Public Property COMPANYAddress2() As String
        Get
            Return Me._COMPANYAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYAddress2, value) = False) Then
                Me._COMPANYAddress2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYAddress3", Name:="COMPANY Address 3", DbType:="NVarChar(256)")> _
    Public Property COMPANYAddress3() As String
        Get
            Return Me._COMPANYAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYAddress3, value) = False) Then
                Me._COMPANYAddress3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The billing block repeats the layout of the main address: three free-form lines, then city,
    ''' state, ZIP code and country. Nothing copies values between the main, billing and shipping
    ''' blocks, so each must be filled on its own.
    ''' </summary>
    <Column(Storage:="_COMPANYBillingAddress1", Name:="COMPANY Billing Address 1", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingAddress1() As String
        Get
            Return Me._COMPANYBillingAddress1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingAddress1, value) = False) Then
                Me._COMPANYBillingAddress1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYBillingAddress2", Name:="COMPANY Billing Address 2", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingAddress2() As String
        Get
            Return Me._COMPANYBillingAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingAddress2, value) = False) Then
                Me._COMPANYBillingAddress2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYBillingAddress3", Name:="COMPANY Billing Address 3", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingAddress3() As String
        Get
            Return Me._COMPANYBillingAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingAddress3, value) = False) Then
                Me._COMPANYBillingAddress3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each field in this block follows the same pattern: a plain getter, and a setter that writes
    ''' only on an ordinal mismatch.
    ''' </summary>
    <Column(Storage:="_COMPANYBillingCity", Name:="COMPANY Billing City", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingCity() As String
        Get
            Return Me._COMPANYBillingCity
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingCity, value) = False) Then
                Me._COMPANYBillingCity = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYBillingCountry", Name:="COMPANY Billing Country", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingCountry() As String
        Get
            Return Me._COMPANYBillingCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingCountry, value) = False) Then
                Me._COMPANYBillingCountry = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYBillingState", Name:="COMPANY Billing State", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingState() As String
        Get
            Return Me._COMPANYBillingState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingState, value) = False) Then
                Me._COMPANYBillingState = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYBillingZIPCode", Name:="COMPANY Billing ZIP Code", DbType:="NVarChar(256)")> _
    Public Property COMPANYBillingZIPCode() As String
        Get
            Return Me._COMPANYBillingZIPCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYBillingZIPCode, value) = False) Then
                Me._COMPANYBillingZIPCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The main address city is a separate column from the billing and shipping cities, even though
    ''' all three have the same NVarChar(256) size.
    ''' </summary>
    <Column(Storage:="_COMPANYCity", Name:="COMPANY City", DbType:="NVarChar(256)")> _
    Public Property COMPANYCity() As String
        Get
            Return Me._COMPANYCity
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYCity, value) = False) Then
                Me._COMPANYCity = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks this column as not accepting NULL, but the setter still takes
    ''' Nothing. A missing value therefore goes unnoticed until the row is sent to the database.
    ''' </summary>
    <Column(Storage:="_COMPANYCompany", Name:="COMPANY Company", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property COMPANYCompany() As String
        Get
            Return Me._COMPANYCompany
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYCompany, value) = False) Then
                Me._COMPANYCompany = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared as NVarChar(128), which is half the size of the address columns, so a long
    ''' description that fits an address field can still exceed this one.
    ''' </summary>
    <Column(Storage:="_COMPANYCompanyDescription", Name:="COMPANY Company Description", DbType:="NVarChar(128)")> _
    Public Property COMPANYCompanyDescription() As String
        Get
            Return Me._COMPANYCompanyDescription
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYCompanyDescription, value) = False) Then
                Me._COMPANYCompanyDescription = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Guid column is NOT NULL, and its field defaults to Guid.Empty. A value must be assigned
    ''' before a new row is inserted, or every such row carries the same all-zero identifier.
    ''' </summary>
    <Column(Storage:="_COMPANYCOMPANYID", Name:="COMPANY COMPANYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COMPANYCOMPANYID() As Guid
        Get
            Return Me._COMPANYCOMPANYID
        End Get
        Set(ByVal value As Guid)
            ' (x = value) = False is a negated Guid comparison, equivalent to x <> value. Guid
            ' equality compares all sixteen bytes.
            If ((Me._COMPANYCOMPANYID = value) = False) Then
                Me._COMPANYCOMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYCountry", Name:="COMPANY Country", DbType:="NVarChar(256)")> _
    Public Property COMPANYCountry() As String
        Get
            Return Me._COMPANYCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYCountry, value) = False) Then
                Me._COMPANYCountry = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL DateTime maps to a non-nullable Date, so reading a row always yields a concrete
    ''' date and never Nothing.
    ''' </summary>
    <Column(Storage:="_COMPANYCreateDate", Name:="COMPANY Create Date", DbType:="DateTime NOT NULL")> _
    Public Property COMPANYCreateDate() As Date
        Get
            Return Me._COMPANYCreateDate
        End Get
        Set(ByVal value As Date)
            ' Date comparison uses ticks only and ignores Kind. A Utc value and a Local value with
            ' the same clock reading count as equal, so the stored value and its Kind are kept.
            If (_COMPANYCreateDate <> value) Then
                Me._COMPANYCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(8) is the tightest string limit in this class after the SIC code. A nine-character
    ''' ID passes the setter without complaint and fails only at the database.
    ''' </summary>
    <Column(Storage:="_COMPANYCustomerID", Name:="COMPANY Customer ID", DbType:="NVarChar(8)")> _
    Public Property COMPANYCustomerID() As String
        Get
            Return Me._COMPANYCustomerID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYCustomerID, value) = False) Then
                Me._COMPANYCustomerID = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYDivision", Name:="COMPANY Division", DbType:="NVarChar(64)")> _
    Public Property COMPANYDivision() As String
        Get
            Return Me._COMPANYDivision
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYDivision, value) = False) Then
                Me._COMPANYDivision = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The edit date is nullable, so a row that was never edited can read back as Nothing rather
    ''' than a sentinel date.
    ''' </summary>
    <Column(Storage:="_COMPANYEditDate", Name:="COMPANY Edit Date", DbType:="DateTime")> _
    Public Property COMPANYEditDate() As Nullable(Of Date)
        Get
            Return Me._COMPANYEditDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable.Equals treats two Nothing values as equal, treats Nothing against a date as
            ' unequal, and compares two dates by ticks. Clearing an edit date that is already
            ' Nothing therefore changes nothing.
            If (_COMPANYEditDate.Equals(value) = False) Then
                Me._COMPANYEditDate = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYExtension", Name:="COMPANY Extension", DbType:="NVarChar(256)")> _
    Public Property COMPANYExtension() As String
        Get
            Return Me._COMPANYExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYExtension, value) = False) Then
                Me._COMPANYExtension = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYFaxExtension", Name:="COMPANY Fax Extension", DbType:="NVarChar(256)")> _
    Public Property COMPANYFaxExtension() As String
        Get
            Return Me._COMPANYFaxExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYFaxExtension, value) = False) Then
                Me._COMPANYFaxExtension = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone-style columns are NVarChar(32) while their extension columns are NVarChar(256). The
    ''' setters apply no formatting, so digits, spaces and punctuation are stored as given.
    ''' </summary>
    <Column(Storage:="_COMPANYFaxPhone", Name:="COMPANY Fax Phone", DbType:="NVarChar(32)")> _
    Public Property COMPANYFaxPhone() As String
        Get
            Return Me._COMPANYFaxPhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYFaxPhone, value) = False) Then
                Me._COMPANYFaxPhone = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so a row read from the database never produces a
    ''' third, unknown state for this property.
    ''' </summary>
    <Column(Storage:="_COMPANYHasDivisions", Name:="COMPANY Has Divisions", DbType:="Bit NOT NULL")> _
    Public Property COMPANYHasDivisions() As Boolean
        Get
            Return Me._COMPANYHasDivisions
        End Get
        Set(ByVal value As Boolean)
            ' Boolean comparison here only decides whether to write. Writing the same value again
            ' would leave the field unchanged anyway.
            If ((Me._COMPANYHasDivisions = value) = False) Then
                Me._COMPANYHasDivisions = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int without NOT NULL maps to Nullable(Of Integer). The setter accepts any Integer, including
    ''' zero and negatives, because no range is checked here.
    ''' </summary>
    <Column(Storage:="_COMPANYHierarchyLevel", Name:="COMPANY Hierarchy Level", DbType:="Int")> _
    Public Property COMPANYHierarchyLevel() As Nullable(Of Integer)
        Get
            Return Me._COMPANYHierarchyLevel
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (_COMPANYHierarchyLevel.Equals(value) = False) Then
                Me._COMPANYHierarchyLevel = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The slash in the column Name is legal inside the bracketed identifier LINQ to SQL emits. The
    ''' property replaces it with an underscore because a .NET identifier cannot contain one.
    ''' </summary>
    <Column(Storage:="_COMPANYID_Status", Name:="COMPANY ID/Status", DbType:="NVarChar(128)")> _
    Public Property COMPANYID_Status() As String
        Get
            Return Me._COMPANYID_Status
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYID_Status, value) = False) Then
                Me._COMPANYID_Status = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The import date is nullable and is never filled by this class; only callers or rows read
    ''' from the database set it.
    ''' </summary>
    <Column(Storage:="_COMPANYImportDate", Name:="COMPANY Import Date", DbType:="DateTime")> _
    Public Property COMPANYImportDate() As Nullable(Of Date)
        Get
            Return Me._COMPANYImportDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (_COMPANYImportDate.Equals(value) = False) Then
                Me._COMPANYImportDate = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYIndustry", Name:="COMPANY Industry", DbType:="NVarChar(64)")> _
    Public Property COMPANYIndustry() As String
        Get
            Return Me._COMPANYIndustry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYIndustry, value) = False) Then
                Me._COMPANYIndustry = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last-editor column is nullable text, while the creator and manager columns below are NOT
    ''' NULL. A row can exist without an editor but is declared to always have the other two.
    ''' </summary>
    <Column(Storage:="_COMPANYLastEditedBy", Name:="COMPANY Last Edited By", DbType:="NVarChar(128)")> _
    Public Property COMPANYLastEditedBy() As String
        Get
            Return Me._COMPANYLastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYLastEditedBy, value) = False) Then
                Me._COMPANYLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No lower bound is enforced. A value of -5 passes the setter and is sent to the Int column
    ''' as-is.
    ''' </summary>
    <Column(Storage:="_COMPANYNumberOfEmployees", Name:="COMPANY Number of Employees", DbType:="Int")> _
    Public Property COMPANYNumberOfEmployees() As Nullable(Of Integer)
        Get
            Return Me._COMPANYNumberOfEmployees
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' For Nullable(Of Integer), 0 and Nothing are unequal, so setting 0 over a missing
            ' count does store 0.
            If (_COMPANYNumberOfEmployees.Equals(value) = False) Then
                Me._COMPANYNumberOfEmployees = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No association attribute links this column to another row, so a query that needs the
    ''' referenced row must write its own join on this value.
    ''' </summary>
    <Column(Storage:="_COMPANYPARENTCOMPANYID", Name:="COMPANY PARENTCOMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANYPARENTCOMPANYID() As Nullable(Of Guid)
        Get
            Return Me._COMPANYPARENTCOMPANYID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Nullable(Of Guid).Equals compares by value. Assigning a new Nullable that wraps the
            ' same Guid does not trigger a write.
            If (_COMPANYPARENTCOMPANYID.Equals(value) = False) Then
                Me._COMPANYPARENTCOMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYPhone", Name:="COMPANY Phone", DbType:="NVarChar(32)")> _
    Public Property COMPANYPhone() As String
        Get
            Return Me._COMPANYPhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYPhone, value) = False) Then
                Me._COMPANYPhone = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other Bit NOT NULL column, this starts as False on a new instance, so an unset flag
    ''' is indistinguishable from an explicit False.
    ''' </summary>
    <Column(Storage:="_COMPANYPrivateCompany", Name:="COMPANY Private Company", DbType:="Bit NOT NULL")> _
    Public Property COMPANYPrivateCompany() As Boolean
        Get
            Return Me._COMPANYPrivateCompany
        End Get
        Set(ByVal value As Boolean)
            If ((Me._COMPANYPrivateCompany = value) = False) Then
                Me._COMPANYPrivateCompany = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second NOT NULL Guid with the same Guid.Empty default as the row identifier. It also needs
    ''' an explicit value on new rows.
    ''' </summary>
    <Column(Storage:="_COMPANYQUERYVERSIONID", Name:="COMPANY QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COMPANYQUERYVERSIONID() As Guid
        Get
            Return Me._COMPANYQUERYVERSIONID
        End Get
        Set(ByVal value As Guid)
            If ((Me._COMPANYQUERYVERSIONID = value) = False) Then
                Me._COMPANYQUERYVERSIONID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL text with CanBeNull:=False. The constraint lives only in the mapping and the
    ''' database, since the setter stores Nothing like any other string.
    ''' </summary>
    <Column(Storage:="_COMPANYRecordCreator", Name:="COMPANY Record Creator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property COMPANYRecordCreator() As String
        Get
            Return Me._COMPANYRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYRecordCreator, value) = False) Then
                Me._COMPANYRecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same constraint and size as the record creator column. Nothing in this class copies one into
    ''' the other.
    ''' </summary>
    <Column(Storage:="_COMPANYRecordManager", Name:="COMPANY Record Manager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property COMPANYRecordManager() As String
        Get
            Return Me._COMPANYRecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYRecordManager, value) = False) Then
                Me._COMPANYRecordManager = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYReferredBy", Name:="COMPANY Referred By", DbType:="NVarChar(64)")> _
    Public Property COMPANYReferredBy() As String
        Get
            Return Me._COMPANYReferredBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYReferredBy, value) = False) Then
                Me._COMPANYReferredBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Region and territory are independent NVarChar(64) columns; no code here checks one against
    ''' the other.
    ''' </summary>
    <Column(Storage:="_COMPANYRegion", Name:="COMPANY Region", DbType:="NVarChar(64)")> _
    Public Property COMPANYRegion() As String
        Get
            Return Me._COMPANYRegion
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYRegion, value) = False) Then
                Me._COMPANYRegion = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(18,2) allows sixteen digits before the point and two after. A value such as 1234.567
    ''' is held exactly in the object but is brought to two decimal places when stored.
    ''' </summary>
    <Column(Storage:="_COMPANYRevenue", Name:="COMPANY Revenue", DbType:="Decimal(18,2)")> _
    Public Property COMPANYRevenue() As Nullable(Of Decimal)
        Get
            Return Me._COMPANYRevenue
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Decimal equality compares numerically. Setting 12.50 over a stored 12.5 counts as
            ' equal, so the original value and its scale are kept.
            If (_COMPANYRevenue.Equals(value) = False) Then
                Me._COMPANYRevenue = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The shipping block mirrors the billing block column for column, with the same NVarChar(256)
    ''' limits and the same ordinal change check.
    ''' </summary>
    <Column(Storage:="_COMPANYShippingAddress1", Name:="COMPANY Shipping Address 1", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingAddress1() As String
        Get
            Return Me._COMPANYShippingAddress1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingAddress1, value) = False) Then
                Me._COMPANYShippingAddress1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingAddress2", Name:="COMPANY Shipping Address 2", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingAddress2() As String
        Get
            Return Me._COMPANYShippingAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingAddress2, value) = False) Then
                Me._COMPANYShippingAddress2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingAddress3", Name:="COMPANY Shipping Address 3", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingAddress3() As String
        Get
            Return Me._COMPANYShippingAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingAddress3, value) = False) Then
                Me._COMPANYShippingAddress3 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingCity", Name:="COMPANY Shipping City", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingCity() As String
        Get
            Return Me._COMPANYShippingCity
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingCity, value) = False) Then
                Me._COMPANYShippingCity = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingCountry", Name:="COMPANY Shipping Country", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingCountry() As String
        Get
            Return Me._COMPANYShippingCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingCountry, value) = False) Then
                Me._COMPANYShippingCountry = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingState", Name:="COMPANY Shipping State", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingState() As String
        Get
            Return Me._COMPANYShippingState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingState, value) = False) Then
                Me._COMPANYShippingState = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYShippingZIPCode", Name:="COMPANY Shipping ZIP Code", DbType:="NVarChar(256)")> _
    Public Property COMPANYShippingZIPCode() As String
        Get
            Return Me._COMPANYShippingZIPCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYShippingZIPCode, value) = False) Then
                Me._COMPANYShippingZIPCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(8) bounds the SIC code. The setter accepts any text, including non-digits, because
    ''' no format is checked.
    ''' </summary>
    <Column(Storage:="_COMPANYSICCode", Name:="COMPANY SIC Code", DbType:="NVarChar(8)")> _
    Public Property COMPANYSICCode() As String
        Get
            Return Me._COMPANYSICCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYSICCode, value) = False) Then
                Me._COMPANYSICCode = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYState", Name:="COMPANY State", DbType:="NVarChar(256)")> _
    Public Property COMPANYState() As String
        Get
            Return Me._COMPANYState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYState, value) = False) Then
                Me._COMPANYState = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYTerritory", Name:="COMPANY Territory", DbType:="NVarChar(64)")> _
    Public Property COMPANYTerritory() As String
        Get
            Return Me._COMPANYTerritory
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYTerritory, value) = False) Then
                Me._COMPANYTerritory = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Ticker symbols are limited to NVarChar(12) and are compared case-sensitively. Changing only
    ''' the letter case is treated as a real change.
    ''' </summary>
    <Column(Storage:="_COMPANYTickerSymbol", Name:="COMPANY Ticker Symbol", DbType:="NVarChar(12)")> _
    Public Property COMPANYTickerSymbol() As String
        Get
            Return Me._COMPANYTickerSymbol
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYTickerSymbol, value) = False) Then
                Me._COMPANYTickerSymbol = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The hyphen in the column Name cannot appear in a .NET identifier, so the property uses an
    ''' underscore; Storage and Name keep the mapping exact.
    ''' </summary>
    <Column(Storage:="_COMPANYToll_FreeExtension", Name:="COMPANY Toll-Free Extension", DbType:="NVarChar(256)")> _
    Public Property COMPANYToll_FreeExtension() As String
        Get
            Return Me._COMPANYToll_FreeExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYToll_FreeExtension, value) = False) Then
                Me._COMPANYToll_FreeExtension = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYToll_FreePhone", Name:="COMPANY Toll-Free Phone", DbType:="NVarChar(32)")> _
    Public Property COMPANYToll_FreePhone() As String
        Get
            Return Me._COMPANYToll_FreePhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYToll_FreePhone, value) = False) Then
                Me._COMPANYToll_FreePhone = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The web site is stored as plain NVarChar(128) text. No URL parsing or validation happens
    ''' here.
    ''' </summary>
    <Column(Storage:="_COMPANYWebSite", Name:="COMPANY Web Site", DbType:="NVarChar(128)")> _
    Public Property COMPANYWebSite() As String
        Get
            Return Me._COMPANYWebSite
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYWebSite, value) = False) Then
                Me._COMPANYWebSite = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The main ZIP code is text rather than a number, so leading zeros and postal formats with
    ''' letters survive unchanged.
    ''' </summary>
    <Column(Storage:="_COMPANYZIPCode", Name:="COMPANY ZIP Code", DbType:="NVarChar(256)")> _
    Public Property COMPANYZIPCode() As String
        Get
            Return Me._COMPANYZIPCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYZIPCode, value) = False) Then
                Me._COMPANYZIPCode = value
            End If
        End Set
    End Property
#End Region

End Class
