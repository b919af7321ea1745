' Holds one row of a company query result as plain .NET values. Each public property is tied by a
' LINQ to SQL ColumnAttribute to a result column name, a private backing field and a SQL type.
' Because every attribute names its field in Storage, the mapper writes the private fields
' directly when it builds an instance, so the property setters run only when other code assigns
' values. Every setter compares the incoming value with the stored one and writes only on a
' difference; there is no notification, validation or trimming, so the guard only decides which of
' two equal values is kept. All value-type fields are Nullable, so a NULL in the row can be held
' as Nothing rather than as zero, False or an empty GUID.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



''' <summary>
''' No TableAttribute is applied, so this type only describes the shape of returned rows. The mapper
''' pairs each result column with a property through the Name text in that property's
''' ColumnAttribute, not through the property name.
''' </summary>
Public Class JALTAREX_COMPANYResult
    
    ''' <summary>
    ''' Like every field below, this starts as Nothing and is filled by the mapper through the
    ''' Storage setting of its property, which bypasses the property setter.
    ''' </summary>
    Private _COMPANYAddress1 As String
    
    Private _COMPANYAddress2 As String
    
    Private _COMPANYAddress3 As String
    
    ''' <summary>
    ''' The billing, shipping and main address sets each have their own line, city, state, ZIP and
    ''' country fields; nothing in this class copies one set into another.
    ''' </summary>
    Private _COMPANYBillingAddress1 As String
    
    Private _COMPANYBillingAddress2 As String
    
    Private _COMPANYBillingAddress3 As String
    
    Private _COMPANYBillingCity As String
    
    Private _COMPANYBillingCountry As String
    
    Private _COMPANYBillingState As String
    
    Private _COMPANYBillingZIPCode As String
    
    Private _COMPANYCity As String
    
    Private _COMPANYCompany As String
    
    Private _COMPANYCompanyDescription As String
    
    ''' <summary>
    ''' A Nullable Guid, so a row without an identifier keeps HasValue False instead of turning into
    ''' Guid.Empty.
    ''' </summary>
    Private _COMPANYCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYCountry As String
    
    ''' <summary>
    ''' Each of the three date fields is a Nullable Date, so an unset date is Nothing rather than
    ''' Date.MinValue.
    ''' </summary>
    Private _COMPANYCreateDate As System.Nullable(Of Date)
    
    Private _COMPANYCustomerID As String
    
    Private _COMPANYDivision As String
    
    Private _COMPANYEditDate As System.Nullable(Of Date)
    
    Private _COMPANYExtension As String
    
    Private _COMPANYFaxExtension As String
    
    Private _COMPANYFaxPhone As String
    
    ''' <summary>
    ''' A Nullable Boolean has three states (True, False and Nothing), so "not recorded" stays
    ''' distinct from False.
    ''' </summary>
    Private _COMPANYHasDivisions As System.Nullable(Of Boolean)
    
    Private _COMPANYHierarchyLevel As System.Nullable(Of Integer)
    
    Private _COMPANYID_Status As String
    
    Private _COMPANYImportDate As System.Nullable(Of Date)
    
    Private _COMPANYIndustry As String
    
    Private _COMPANYLastEditedBy As String
    
    Private _COMPANYNumberOfEmployees As System.Nullable(Of Integer)
    
    Private _COMPANYPARENTCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYPhone As String
    
    Private _COMPANYPrivateCompany As System.Nullable(Of Boolean)
    
    Private _COMPANYQUERYVERSIONID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYRecordCreator As String
    
    Private _COMPANYRecordManager As String
    
    Private _COMPANYReferredBy As String
    
    Private _COMPANYRegion As String
    
    ''' <summary>
    ''' The only decimal field in the class; its equality rules differ from the strings' rules (see
    ''' the COMPANYRevenue setter).
    ''' </summary>
    Private _COMPANYRevenue As System.Nullable(Of Decimal)
    
    Private _COMPANYShippingAddress1 As String
    
    Private _COMPANYShippingAddress2 As String
    
    Private _COMPANYShippingAddress3 As String
    
    Private _COMPANYShippingCity As String
    
    Private _COMPANYShippingCountry As String
    
    Private _COMPANYShippingState As String
    
    Private _COMPANYShippingZIPCode As String
    
    Private _COMPANYSICCode As String
    
    Private _COMPANYState As String
    
    Private _COMPANYTerritory As String
    
    Private _COMPANYTickerSymbol As String
    
    Private _COMPANYToll_FreeExtension As String
    
    Private _COMPANYToll_FreePhone As String
    
    Private _COMPANYWebSite As String
    
    Private _COMPANYZIPCode As String
    
    ''' <summary>
    ''' Takes no parameters, so the mapper can create the instance before it writes the fields;
    ''' every field starts as Nothing or without a value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Column names contain spaces, which VB identifiers cannot, so Name carries the real column
    ''' text. NVarChar(256) describes only the column; the property accepts longer strings
    ''' unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Address 1", Storage:="_COMPANYAddress1", DbType:="NVarChar(256)")>  _
    Public Property COMPANYAddress1() As String
        Get
            Return Me._COMPANYAddress1
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing is
            ' equal and skips the write, but Nothing against "" is a change. The comparison is
            ' ordinal and case-sensitive, so replacing "Main St" with "MAIN ST" is stored.
            If (String.Equals(Me._COMPANYAddress1, value) = false) Then
                Me._COMPANYAddress1 = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The three address lines are independent columns. No joining or ordering logic exists here,
    ''' so an empty second line keeps whatever the row held, either Nothing or "".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Address 2", Storage:="_COMPANYAddress2", DbType:="NVarChar(256)")>  _
    Public Property COMPANYAddress2() As String
        Get
            Return Me._COMPANYAddress2
        End Get
        Set
            If (String.Equals(Me._COMPANYAddress2, value) = false) Then
                Me._COMPANYAddress2 = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Address 3", Storage:="_COMPANYAddress3", DbType:="NVarChar(256)")>  _
    Public Property COMPANYAddress3() As String
        Get
            Return Me._COMPANYAddress3
        End Get
        Set
            If (String.Equals(Me._COMPANYAddress3, value) = false) Then
                Me._COMPANYAddress3 = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The billing set mirrors the main address set field for field, with the same 256-character
    ''' column width on every part.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing Address 1", Storage:="_COMPANYBillingAddress1", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingAddress1() As String
        Get
            Return Me._COMPANYBillingAddress1
        End Get
        Set
            ' The same guard applies: a value that differs only by trailing spaces, such as "Suite
            ' 4 " against "Suite 4", counts as different and is written.
            If (String.Equals(Me._COMPANYBillingAddress1, value) = false) Then
                Me._COMPANYBillingAddress1 = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing Address 2", Storage:="_COMPANYBillingAddress2", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingAddress2() As String
        Get
            Return Me._COMPANYBillingAddress2
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingAddress2, value) = false) Then
                Me._COMPANYBillingAddress2 = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing Address 3", Storage:="_COMPANYBillingAddress3", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingAddress3() As String
        Get
            Return Me._COMPANYBillingAddress3
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingAddress3, value) = false) Then
                Me._COMPANYBillingAddress3 = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' City uses the same 256-character width as the address lines. Nothing shortens a longer city
    ''' before it is held.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing City", Storage:="_COMPANYBillingCity", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingCity() As String
        Get
            Return Me._COMPANYBillingCity
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingCity, value) = false) Then
                Me._COMPANYBillingCity = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing Country", Storage:="_COMPANYBillingCountry", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingCountry() As String
        Get
            Return Me._COMPANYBillingCountry
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingCountry, value) = false) Then
                Me._COMPANYBillingCountry = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing State", Storage:="_COMPANYBillingState", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingState() As String
        Get
            Return Me._COMPANYBillingState
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingState, value) = false) Then
                Me._COMPANYBillingState = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The ZIP code is stored as text, so a value such as "02134" keeps its leading zero, which an
    ''' integer column would drop to 2134.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Billing ZIP Code", Storage:="_COMPANYBillingZIPCode", DbType:="NVarChar(256)")>  _
    Public Property COMPANYBillingZIPCode() As String
        Get
            Return Me._COMPANYBillingZIPCode
        End Get
        Set
            If (String.Equals(Me._COMPANYBillingZIPCode, value) = false) Then
                Me._COMPANYBillingZIPCode = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The main city has the same 256-character width as the billing and shipping cities.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY City", Storage:="_COMPANYCity", DbType:="NVarChar(256)")>  _
    Public Property COMPANYCity() As String
        Get
            Return Me._COMPANYCity
        End Get
        Set
            If (String.Equals(Me._COMPANYCity, value) = false) Then
                Me._COMPANYCity = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' At 128 characters, the company name column is half the width of the 256-character address
    ''' columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Company", Storage:="_COMPANYCompany", DbType:="NVarChar(128)")>  _
    Public Property COMPANYCompany() As String
        Get
            Return Me._COMPANYCompany
        End Get
        Set
            If (String.Equals(Me._COMPANYCompany, value) = false) Then
                Me._COMPANYCompany = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The description is also limited to 128 characters in the column, though the property itself
    ''' imposes no limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Company Description", Storage:="_COMPANYCompanyDescription", DbType:="NVarChar(128)")>  _
    Public Property COMPANYCompanyDescription() As String
        Get
            Return Me._COMPANYCompanyDescription
        End Get
        Set
            If (String.Equals(Me._COMPANYCompanyDescription, value) = false) Then
                Me._COMPANYCompanyDescription = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The company's own identifier, read from a UniqueIdentifier column into a Nullable Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY COMPANYID", Storage:="_COMPANYCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYCOMPANYID
        End Get
        Set
            ' Nullable(Of Guid).Equals boxes the argument. An unset value boxes to Nothing, so
            ' unset against unset is equal and nothing is written, set against unset differs, and
            ' two set GUIDs compare by value.
            If (Me._COMPANYCOMPANYID.Equals(value) = false) Then
                Me._COMPANYCOMPANYID = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Country", Storage:="_COMPANYCountry", DbType:="NVarChar(256)")>  _
    Public Property COMPANYCountry() As String
        Get
            Return Me._COMPANYCountry
        End Get
        Set
            If (String.Equals(Me._COMPANYCountry, value) = false) Then
                Me._COMPANYCountry = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The SQL DateTime type covers only the years 1753 to 9999, which is narrower than .NET Date,
    ''' and this property accepts any Date without checking.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Create Date", Storage:="_COMPANYCreateDate", DbType:="DateTime")>  _
    Public Property COMPANYCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._COMPANYCreateDate
        End Get
        Set
            ' DateTime equality compares ticks only. Assigning a date with the same ticks but a
            ' different Kind (Utc instead of Local, say) counts as equal, so the old Kind is kept.
            If (Me._COMPANYCreateDate.Equals(value) = false) Then
                Me._COMPANYCreateDate = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(8) makes this one of the narrowest text columns. A nine-character value such as
    ''' "ABCD12345" still fits the property but is one character over the column width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Customer ID", Storage:="_COMPANYCustomerID", DbType:="NVarChar(8)")>  _
    Public Property COMPANYCustomerID() As String
        Get
            Return Me._COMPANYCustomerID
        End Get
        Set
            If (String.Equals(Me._COMPANYCustomerID, value) = false) Then
                Me._COMPANYCustomerID = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Division is a free-text column of up to 64 characters. It has no link to the
    ''' COMPANYHasDivisions flag.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Division", Storage:="_COMPANYDivision", DbType:="NVarChar(64)")>  _
    Public Property COMPANYDivision() As String
        Get
            Return Me._COMPANYDivision
        End Get
        Set
            If (String.Equals(Me._COMPANYDivision, value) = false) Then
                Me._COMPANYDivision = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The create, edit and import dates are separate fields. Nothing here orders them, so an edit
    ''' date earlier than the create date is held as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Edit Date", Storage:="_COMPANYEditDate", DbType:="DateTime")>  _
    Public Property COMPANYEditDate() As System.Nullable(Of Date)
        Get
            Return Me._COMPANYEditDate
        End Get
        Set
            ' With no date stored, assigning a date is a change; assigning Nothing again is not,
            ' because both sides box to Nothing.
            If (Me._COMPANYEditDate.Equals(value) = false) Then
                Me._COMPANYEditDate = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Extensions are kept as text rather than numbers, so characters and leading zeros survive
    ''' exactly as the row holds them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Extension", Storage:="_COMPANYExtension", DbType:="NVarChar(256)")>  _
    Public Property COMPANYExtension() As String
        Get
            Return Me._COMPANYExtension
        End Get
        Set
            If (String.Equals(Me._COMPANYExtension, value) = false) Then
                Me._COMPANYExtension = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Fax Extension", Storage:="_COMPANYFaxExtension", DbType:="NVarChar(256)")>  _
    Public Property COMPANYFaxExtension() As String
        Get
            Return Me._COMPANYFaxExtension
        End Get
        Set
            If (String.Equals(Me._COMPANYFaxExtension, value) = false) Then
                Me._COMPANYFaxExtension = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Phone and fax columns are NVarChar(32). Formatting such as spaces, dashes or a leading "+"
    ''' is kept as text and not normalized.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Fax Phone", Storage:="_COMPANYFaxPhone", DbType:="NVarChar(32)")>  _
    Public Property COMPANYFaxPhone() As String
        Get
            Return Me._COMPANYFaxPhone
        End Get
        Set
            If (String.Equals(Me._COMPANYFaxPhone, value) = false) Then
                Me._COMPANYFaxPhone = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The Bit column maps to Nullable(Of Boolean), so a NULL in the row arrives as Nothing instead
    ''' of failing conversion to Boolean.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Has Divisions", Storage:="_COMPANYHasDivisions", DbType:="Bit")>  _
    Public Property COMPANYHasDivisions() As System.Nullable(Of Boolean)
        Get
            Return Me._COMPANYHasDivisions
        End Get
        Set
            ' With Nothing stored, assigning False is a change because HasValue differs, so False
            ' replaces Nothing.
            If (Me._COMPANYHasDivisions.Equals(value) = false) Then
                Me._COMPANYHasDivisions = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The Int column maps to Nullable(Of Integer). Nothing here limits the range or relates this
    ''' number to COMPANYPARENTCOMPANYID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Hierarchy Level", Storage:="_COMPANYHierarchyLevel", DbType:="Int")>  _
    Public Property COMPANYHierarchyLevel() As System.Nullable(Of Integer)
        Get
            Return Me._COMPANYHierarchyLevel
        End Get
        Set
            If (Me._COMPANYHierarchyLevel.Equals(value) = false) Then
                Me._COMPANYHierarchyLevel = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The column name contains a slash, which cannot appear in an identifier, so the property uses
    ''' an underscore. The mapper still matches on the Name text "COMPANY ID/Status".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ID/Status", Storage:="_COMPANYID_Status", DbType:="NVarChar(128)")>  _
    Public Property COMPANYID_Status() As String
        Get
            Return Me._COMPANYID_Status
        End Get
        Set
            If (String.Equals(Me._COMPANYID_Status, value) = false) Then
                Me._COMPANYID_Status = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The import date behaves like the other dates. Ticks-only equality means a Kind difference
    ''' alone never triggers a write.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Import Date", Storage:="_COMPANYImportDate", DbType:="DateTime")>  _
    Public Property COMPANYImportDate() As System.Nullable(Of Date)
        Get
            Return Me._COMPANYImportDate
        End Get
        Set
            If (Me._COMPANYImportDate.Equals(value) = false) Then
                Me._COMPANYImportDate = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Industry, division, region, territory and referred-by are all 64-character columns; none has
    ''' a fixed list of allowed values here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Industry", Storage:="_COMPANYIndustry", DbType:="NVarChar(64)")>  _
    Public Property COMPANYIndustry() As String
        Get
            Return Me._COMPANYIndustry
        End Get
        Set
            If (String.Equals(Me._COMPANYIndustry, value) = false) Then
                Me._COMPANYIndustry = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here sets this field together with COMPANYEditDate. The two are independent, so
    ''' whoever assigns one has to keep the other in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Last Edited By", Storage:="_COMPANYLastEditedBy", DbType:="NVarChar(128)")>  _
    Public Property COMPANYLastEditedBy() As String
        Get
            Return Me._COMPANYLastEditedBy
        End Get
        Set
            If (String.Equals(Me._COMPANYLastEditedBy, value) = false) Then
                Me._COMPANYLastEditedBy = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' No range check is made, so a negative or zero employee count is held as given. Nothing and 0
    ''' are different values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Number of Employees", Storage:="_COMPANYNumberOfEmployees", DbType:="Int")>  _
    Public Property COMPANYNumberOfEmployees() As System.Nullable(Of Integer)
        Get
            Return Me._COMPANYNumberOfEmployees
        End Get
        Set
            ' For Nullable(Of Integer), stored 0 against an assigned Nothing compares unequal, so
            ' the field becomes Nothing.
            If (Me._COMPANYNumberOfEmployees.Equals(value) = false) Then
                Me._COMPANYNumberOfEmployees = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' A second GUID column for a parent company. Nothing here checks that it differs from
    ''' COMPANYCOMPANYID, so a row can name itself as its own parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY PARENTCOMPANYID", Storage:="_COMPANYPARENTCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYPARENTCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYPARENTCOMPANYID
        End Get
        Set
            If (Me._COMPANYPARENTCOMPANYID.Equals(value) = false) Then
                Me._COMPANYPARENTCOMPANYID = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The main phone uses the same 32-character width as the fax and toll-free phone columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Phone", Storage:="_COMPANYPhone", DbType:="NVarChar(32)")>  _
    Public Property COMPANYPhone() As String
        Get
            Return Me._COMPANYPhone
        End Get
        Set
            If (String.Equals(Me._COMPANYPhone, value) = false) Then
                Me._COMPANYPhone = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Another three-state flag. False and Nothing are distinct, and each compares unequal to the
    ''' other in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Private Company", Storage:="_COMPANYPrivateCompany", DbType:="Bit")>  _
    Public Property COMPANYPrivateCompany() As System.Nullable(Of Boolean)
        Get
            Return Me._COMPANYPrivateCompany
        End Get
        Set
            If (Me._COMPANYPrivateCompany.Equals(value) = false) Then
                Me._COMPANYPrivateCompany = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' A nullable GUID column that is compared and stored exactly like the company identifiers
    ''' above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY QUERYVERSIONID", Storage:="_COMPANYQUERYVERSIONID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYQUERYVERSIONID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYQUERYVERSIONID
        End Get
        Set
            If (Me._COMPANYQUERYVERSIONID.Equals(value) = false) Then
                Me._COMPANYQUERYVERSIONID = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The record creator and record manager are 128-character text columns. They are plain
    ''' strings, with no link to any identifier field here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Record Creator", Storage:="_COMPANYRecordCreator", DbType:="NVarChar(128)")>  _
    Public Property COMPANYRecordCreator() As String
        Get
            Return Me._COMPANYRecordCreator
        End Get
        Set
            If (String.Equals(Me._COMPANYRecordCreator, value) = false) Then
                Me._COMPANYRecordCreator = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same ordinal, case-sensitive guard as every string property, so "admin" replacing
    ''' "Admin" counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Record Manager", Storage:="_COMPANYRecordManager", DbType:="NVarChar(128)")>  _
    Public Property COMPANYRecordManager() As String
        Get
            Return Me._COMPANYRecordManager
        End Get
        Set
            If (String.Equals(Me._COMPANYRecordManager, value) = false) Then
                Me._COMPANYRecordManager = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The same 64-character text width as industry and region.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Referred By", Storage:="_COMPANYReferredBy", DbType:="NVarChar(64)")>  _
    Public Property COMPANYReferredBy() As String
        Get
            Return Me._COMPANYReferredBy
        End Get
        Set
            If (String.Equals(Me._COMPANYReferredBy, value) = false) Then
                Me._COMPANYReferredBy = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Region and territory are separate 64-character columns. Nothing here derives one from the
    ''' other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Region", Storage:="_COMPANYRegion", DbType:="NVarChar(64)")>  _
    Public Property COMPANYRegion() As String
        Get
            Return Me._COMPANYRegion
        End Get
        Set
            If (String.Equals(Me._COMPANYRegion, value) = false) Then
                Me._COMPANYRegion = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(18,2) allows 18 digits, 2 of them after the point. The .NET Decimal holds more, and
    ''' nothing here rounds, so 1234.567 keeps its third place in the object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Revenue", Storage:="_COMPANYRevenue", DbType:="Decimal(18,2)")>  _
    Public Property COMPANYRevenue() As System.Nullable(Of Decimal)
        Get
            Return Me._COMPANYRevenue
        End Get
        Set
            ' Decimal equality ignores scale. With 5.0 stored, assigning 5.00 counts as equal, so
            ' no write happens and the value still prints as "5.0".
            If (Me._COMPANYRevenue.Equals(value) = false) Then
                Me._COMPANYRevenue = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The shipping set has the same line, city, state, ZIP and country layout as billing, each
    ''' part a 256-character column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping Address 1", Storage:="_COMPANYShippingAddress1", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingAddress1() As String
        Get
            Return Me._COMPANYShippingAddress1
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingAddress1, value) = false) Then
                Me._COMPANYShippingAddress1 = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping Address 2", Storage:="_COMPANYShippingAddress2", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingAddress2() As String
        Get
            Return Me._COMPANYShippingAddress2
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingAddress2, value) = false) Then
                Me._COMPANYShippingAddress2 = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping Address 3", Storage:="_COMPANYShippingAddress3", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingAddress3() As String
        Get
            Return Me._COMPANYShippingAddress3
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingAddress3, value) = false) Then
                Me._COMPANYShippingAddress3 = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The shipping city is independent of the main and billing cities. An empty shipping city is
    ''' not filled from either of them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping City", Storage:="_COMPANYShippingCity", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingCity() As String
        Get
            Return Me._COMPANYShippingCity
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingCity, value) = false) Then
                Me._COMPANYShippingCity = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping Country", Storage:="_COMPANYShippingCountry", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingCountry() As String
        Get
            Return Me._COMPANYShippingCountry
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingCountry, value) = false) Then
                Me._COMPANYShippingCountry = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping State", Storage:="_COMPANYShippingState", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingState() As String
        Get
            Return Me._COMPANYShippingState
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingState, value) = false) Then
                Me._COMPANYShippingState = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The shipping ZIP is text, like the other ZIP codes, so leading zeros and letter-and-digit
    ''' postal codes are kept unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Shipping ZIP Code", Storage:="_COMPANYShippingZIPCode", DbType:="NVarChar(256)")>  _
    Public Property COMPANYShippingZIPCode() As String
        Get
            Return Me._COMPANYShippingZIPCode
        End Get
        Set
            If (String.Equals(Me._COMPANYShippingZIPCode, value) = false) Then
                Me._COMPANYShippingZIPCode = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(8) text, so a code such as "0100" keeps its leading zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY SIC Code", Storage:="_COMPANYSICCode", DbType:="NVarChar(8)")>  _
    Public Property COMPANYSICCode() As String
        Get
            Return Me._COMPANYSICCode
        End Get
        Set
            If (String.Equals(Me._COMPANYSICCode, value) = false) Then
                Me._COMPANYSICCode = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' Main state is a 256-character column, the same width as the billing and shipping state
    ''' columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY State", Storage:="_COMPANYState", DbType:="NVarChar(256)")>  _
    Public Property COMPANYState() As String
        Get
            Return Me._COMPANYState
        End Get
        Set
            If (String.Equals(Me._COMPANYState, value) = false) Then
                Me._COMPANYState = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Territory", Storage:="_COMPANYTerritory", DbType:="NVarChar(64)")>  _
    Public Property COMPANYTerritory() As String
        Get
            Return Me._COMPANYTerritory
        End Get
        Set
            If (String.Equals(Me._COMPANYTerritory, value) = false) Then
                Me._COMPANYTerritory = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(12) is the narrowest column after the 8-character ones. Case is kept exactly as
    ''' held, and "abc" and "ABC" count as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Ticker Symbol", Storage:="_COMPANYTickerSymbol", DbType:="NVarChar(12)")>  _
    Public Property COMPANYTickerSymbol() As String
        Get
            Return Me._COMPANYTickerSymbol
        End Get
        Set
            If (String.Equals(Me._COMPANYTickerSymbol, value) = false) Then
                Me._COMPANYTickerSymbol = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The column name contains a hyphen, so the identifier uses an underscore while Name keeps
    ''' "Toll-Free" for matching.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Toll-Free Extension", Storage:="_COMPANYToll_FreeExtension", DbType:="NVarChar(256)")>  _
    Public Property COMPANYToll_FreeExtension() As String
        Get
            Return Me._COMPANYToll_FreeExtension
        End Get
        Set
            If (String.Equals(Me._COMPANYToll_FreeExtension, value) = false) Then
                Me._COMPANYToll_FreeExtension = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The toll-free number has the same 32-character text width as the main and fax phones.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Toll-Free Phone", Storage:="_COMPANYToll_FreePhone", DbType:="NVarChar(32)")>  _
    Public Property COMPANYToll_FreePhone() As String
        Get
            Return Me._COMPANYToll_FreePhone
        End Get
        Set
            If (String.Equals(Me._COMPANYToll_FreePhone, value) = false) Then
                Me._COMPANYToll_FreePhone = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The web site is plain 128-character text; nothing here checks its format.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY Web Site", Storage:="_COMPANYWebSite", DbType:="NVarChar(128)")>  _
    Public Property COMPANYWebSite() As String
        Get
            Return Me._COMPANYWebSite
        End Get
        Set
            If (String.Equals(Me._COMPANYWebSite, value) = false) Then
                Me._COMPANYWebSite = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ZIP Code", Storage:="_COMPANYZIPCode", DbType:="NVarChar(256)")>  _
    Public Property COMPANYZIPCode() As String
        Get
            Return Me._COMPANYZIPCode
        End Get
        Set
            ' The last setter in the class follows the same pattern: ordinal comparison, then
            ' assignment only on a difference.
            If (String.Equals(Me._COMPANYZIPCode, value) = false) Then
                Me._COMPANYZIPCode = value
                
            End If
            
        End Set
    End Property
End Class
