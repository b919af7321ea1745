' Maps rows of the dbo.COMPANY table to objects for LINQ to SQL. Each public property carries a
' ColumnAttribute that gives its column, SQL type and backing field, and the DataContext writes
' those private fields directly through the Storage setting when it loads a row. Other code goes
' through the properties, whose setters assign only when the new value differs and raise no change
' events, so a DataContext finds edits by comparing current values with those captured at load. No
' value rule is checked here: NOT NULL and length limits are met or broken only when changes reach
' the database.
Imports System.Data.Linq.Mapping

''' <summary>
''' Name carries the schema as well as the table, so generated SQL names dbo.COMPANY explicitly.
''' This attribute is what lets a DataContext hand out this class from GetTable(Of COMPANY).
''' </summary>
<Table(Name:="dbo.COMPANY")> _
Public Class COMPANY
    
    ''' <summary>
    ''' Each backing field is named by a Storage string in its property's ColumnAttribute, so
    ''' renaming a field without changing that string breaks the mapping at run time rather than at
    ''' compile time. A new instance holds Guid.Empty here until a key is assigned.
    ''' </summary>
    Private _COMPANYID As System.Guid
    
    Private _ACCESS_LEVEL As String
    
    Private _ADDRESS_1 As String
    
    Private _ADDRESS_2 As String
    
    Private _ADDRESS_3 As String
    
    Private _BILLING_ADDRESS_1 As String
    
    Private _BILLING_ADDRESS_2 As String
    
    Private _BILLING_ADDRESS_3 As String
    
    Private _BILLING_CITY As String
    
    Private _BILLING_COUNTRY As String
    
    Private _BILLING_STATE As String
    
    Private _BILLING_ZIP_CODE As String
    
    Private _CITY As String
    
    Private _COMPANY1 As String
    
    Private _COMPANY_DESCRIPTION As String
    
    Private _COUNTRY As String
    
    ''' <summary>
    ''' Date is a value type, so a new instance holds Date.MinValue here. That value lies below the
    ''' range of the SQL DateTime type, so CREATE_DATE has to be set before the row is inserted.
    ''' </summary>
    Private _CREATE_DATE As Date
    
    Private _CustomerID As String
    
    Private _DIVISION As String
    
    ''' <summary>
    ''' Nullable fields such as this one start as Nothing, which maps to SQL NULL, so leaving them
    ''' unset on a new instance stores NULL in the matching column.
    ''' </summary>
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EXTENSION As String
    
    Private _FAX_EXTENSION As String
    
    Private _FAX_PHONE As String
    
    ''' <summary>
    ''' Booleans start as False, so the Bit NOT NULL columns receive a value even when the property
    ''' is never set.
    ''' </summary>
    Private _HAS_DIVISIONS As Boolean
    
    Private _HIERARCHY_LEVEL As System.Nullable(Of Integer)
    
    Private _ID_STATUS As String
    
    Private _IMPORT_DATE As System.Nullable(Of Date)
    
    Private _INDUSTRY As String
    
    Private _LAST_EDITED_BY As String
    
    Private _NUMBER_OF_EMPLOYEES As System.Nullable(Of Integer)
    
    Private _PARENTCOMPANYID As System.Nullable(Of System.Guid)
    
    Private _PHONE As String
    
    Private _IS_PRIVATE As Boolean
    
    Private _RECORD_CREATOR As String
    
    Private _RECORD_MANAGER As String
    
    Private _REFERRED_BY As String
    
    Private _REGION As String
    
    Private _REVENUE As System.Nullable(Of Decimal)
    
    Private _SHIPPING_ADDRESS_1 As String
    
    Private _SHIPPING_ADDRESS_2 As String
    
    Private _SHIPPING_ADDRESS_3 As String
    
    Private _SHIPPING_CITY As String
    
    Private _SHIPPING_COUNTRY As String
    
    Private _SHIPPING_STATE As String
    
    Private _SHIPPING_ZIP_CODE As String
    
    Private _SIC_CODE As String
    
    Private _STATE As String
    
    Private _TERRITORY As String
    
    Private _TICKER_SYMBOL As String
    
    Private _TOLL_FREE_EXTENSION As String
    
    Private _TOLL_FREE_PHONE As String
    
    Private _WEB_SITE As String
    
    Private _ZIP_CODE As String
    
    ''' <summary>
    ''' This field and _PRIVATE are text columns of up to three characters, held apart from the
    ''' Boolean _HAS_DIVISIONS and _IS_PRIVATE fields. No code in this class ties a text value to
    ''' its Boolean, so setting one leaves the other as it was.
    ''' </summary>
    Private _DIVISIONS As String
    
    Private _PRIVATE As String
    
    ''' <summary>
    ''' Only calls the base constructor, so every field keeps its type default: Nothing for strings
    ''' and Nullable fields, False for Booleans, and Guid.Empty and Date.MinValue for the two
    ''' non-nullable values.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey makes COMPANYID the identity LINQ to SQL uses to cache loaded objects and to
    ''' build the WHERE clause of updates and deletes, so two loads of the same key from one
    ''' DataContext return the same instance. Changing the key of a loaded object raises an error
    ''' when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set
            ' Guid defines its own equality operator, so this compares the full 16-byte values.
            ' Assigning the key the row already has leaves the field untouched.
            If ((Me._COMPANYID = value)  _
                        = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull false together with NOT NULL tells LINQ to SQL the column rejects NULL, yet the
    ''' setter still accepts Nothing. A value of at most seven characters has to be supplied before
    ''' insert, and a longer string is not trimmed here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal. Nothing against Nothing is equal
            ' and skips the write, Nothing against an empty string is not equal and assigns, and
            ' "abc" against "ABC" differs by case and also assigns.
            If (String.Equals(Me._ACCESS_LEVEL, value) = false) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Without CanBeNull the attribute leaves the column nullable, so Nothing here becomes NULL.
    ''' The same holds for every NVarChar property below whose DbType has no NOT NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")>  _
    Public Property ADDRESS_1() As String
        Get
            Return Me._ADDRESS_1
        End Get
        Set
            If (String.Equals(Me._ADDRESS_1, value) = false) Then
                Me._ADDRESS_1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")>  _
    Public Property ADDRESS_2() As String
        Get
            Return Me._ADDRESS_2
        End Get
        Set
            If (String.Equals(Me._ADDRESS_2, value) = false) Then
                Me._ADDRESS_2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")>  _
    Public Property ADDRESS_3() As String
        Get
            Return Me._ADDRESS_3
        End Get
        Set
            If (String.Equals(Me._ADDRESS_3, value) = false) Then
                Me._ADDRESS_3 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The BILLING_ group repeats the plain address columns with the same NVarChar(256) sizes;
    ''' setting one group copies nothing into the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_1", DbType:="NVarChar(256)")>  _
    Public Property BILLING_ADDRESS_1() As String
        Get
            Return Me._BILLING_ADDRESS_1
        End Get
        Set
            If (String.Equals(Me._BILLING_ADDRESS_1, value) = false) Then
                Me._BILLING_ADDRESS_1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_2", DbType:="NVarChar(256)")>  _
    Public Property BILLING_ADDRESS_2() As String
        Get
            Return Me._BILLING_ADDRESS_2
        End Get
        Set
            If (String.Equals(Me._BILLING_ADDRESS_2, value) = false) Then
                Me._BILLING_ADDRESS_2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_3", DbType:="NVarChar(256)")>  _
    Public Property BILLING_ADDRESS_3() As String
        Get
            Return Me._BILLING_ADDRESS_3
        End Get
        Set
            If (String.Equals(Me._BILLING_ADDRESS_3, value) = false) Then
                Me._BILLING_ADDRESS_3 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_CITY", DbType:="NVarChar(256)")>  _
    Public Property BILLING_CITY() As String
        Get
            Return Me._BILLING_CITY
        End Get
        Set
            If (String.Equals(Me._BILLING_CITY, value) = false) Then
                Me._BILLING_CITY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_COUNTRY", DbType:="NVarChar(256)")>  _
    Public Property BILLING_COUNTRY() As String
        Get
            Return Me._BILLING_COUNTRY
        End Get
        Set
            If (String.Equals(Me._BILLING_COUNTRY, value) = false) Then
                Me._BILLING_COUNTRY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_STATE", DbType:="NVarChar(256)")>  _
    Public Property BILLING_STATE() As String
        Get
            Return Me._BILLING_STATE
        End Get
        Set
            If (String.Equals(Me._BILLING_STATE, value) = false) Then
                Me._BILLING_STATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ZIP_CODE", DbType:="NVarChar(256)")>  _
    Public Property BILLING_ZIP_CODE() As String
        Get
            Return Me._BILLING_ZIP_CODE
        End Get
        Set
            If (String.Equals(Me._BILLING_ZIP_CODE, value) = false) Then
                Me._BILLING_ZIP_CODE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")>  _
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set
            If (String.Equals(Me._CITY, value) = false) Then
                Me._CITY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name maps this property to the column COMPANY, while the property and its field carry a
    ''' trailing 1, so a query that filters on COMPANY1 is translated to the COMPANY column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY", Storage:="_COMPANY1", DbType:="NVarChar(128) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property COMPANY1() As String
        Get
            Return Me._COMPANY1
        End Get
        Set
            If (String.Equals(Me._COMPANY1, value) = false) Then
                Me._COMPANY1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property COMPANY_DESCRIPTION() As String
        Get
            Return Me._COMPANY_DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._COMPANY_DESCRIPTION, value) = false) Then
                Me._COMPANY_DESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRY", DbType:="NVarChar(256)")>  _
    Public Property COUNTRY() As String
        Get
            Return Me._COUNTRY
        End Get
        Set
            If (String.Equals(Me._COUNTRY, value) = false) Then
                Me._COUNTRY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL and a Date cannot be Nothing, so this property always sends a value
    ''' on insert, the type default included.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            ' Date equality compares ticks only, so a value with the same ticks but a different
            ' Kind counts as equal and the stored Kind is kept.
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name holds the exact column name, space included, which the property name alone could not
    ''' match; NVarChar(8) caps the value at eight characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Customer ID", Storage:="_CustomerID", DbType:="NVarChar(8)")>  _
    Public Property CustomerID() As String
        Get
            Return Me._CustomerID
        End Get
        Set
            If (String.Equals(Me._CustomerID, value) = false) Then
                Me._CustomerID = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIVISION", DbType:="NVarChar(64)")>  _
    Public Property DIVISION() As String
        Get
            Return Me._DIVISION
        End Get
        Set
            If (String.Equals(Me._DIVISION, value) = false) Then
                Me._DIVISION = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike CREATE_DATE this column allows NULL, so Nothing here means no edit date is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            ' Equals is used because VB's = on two Nullable values yields Nothing when either side
            ' is Nothing, and If treats that as False. Equals gives a plain Boolean, so moving
            ' from Nothing to a date, or from a date back to Nothing, both assign.
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENSION", DbType:="NVarChar(256)")>  _
    Public Property EXTENSION() As String
        Get
            Return Me._EXTENSION
        End Get
        Set
            If (String.Equals(Me._EXTENSION, value) = false) Then
                Me._EXTENSION = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX_EXTENSION", DbType:="NVarChar(256)")>  _
    Public Property FAX_EXTENSION() As String
        Get
            Return Me._FAX_EXTENSION
        End Get
        Set
            If (String.Equals(Me._FAX_EXTENSION, value) = false) Then
                Me._FAX_EXTENSION = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX_PHONE", DbType:="NVarChar(32)")>  _
    Public Property FAX_PHONE() As String
        Get
            Return Me._FAX_PHONE
        End Get
        Set
            If (String.Equals(Me._FAX_PHONE, value) = false) Then
                Me._FAX_PHONE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so unlike the nullable columns there is no way to
    ''' store NULL through this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HAS_DIVISIONS", DbType:="Bit NOT NULL")>  _
    Public Property HAS_DIVISIONS() As Boolean
        Get
            Return Me._HAS_DIVISIONS
        End Get
        Set
            If ((Me._HAS_DIVISIONS = value)  _
                        = false) Then
                Me._HAS_DIVISIONS = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing and 0 are different values here: setting 0 over Nothing assigns and stores 0, while
    ''' Nothing stores NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERARCHY_LEVEL", DbType:="Int")>  _
    Public Property HIERARCHY_LEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._HIERARCHY_LEVEL
        End Get
        Set
            If (Me._HIERARCHY_LEVEL.Equals(value) = false) Then
                Me._HIERARCHY_LEVEL = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name contains a slash, so Name spells it out and LINQ to SQL quotes it in
    ''' generated SQL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ID/STATUS", Storage:="_ID_STATUS",  _
    DbType:="NVarChar(128)")>  _
    Public Property ID_STATUS() As String
        Get
            Return Me._ID_STATUS
        End Get
        Set
            If (String.Equals(Me._ID_STATUS, value) = false) Then
                Me._ID_STATUS = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Handled the same way as EDIT_DATE: Nothing stores NULL, and the Equals check copes with
    ''' Nothing on either side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_DATE", DbType:="DateTime")>  _
    Public Property IMPORT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._IMPORT_DATE
        End Get
        Set
            If (Me._IMPORT_DATE.Equals(value) = false) Then
                Me._IMPORT_DATE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDUSTRY", DbType:="NVarChar(64)")>  _
    Public Property INDUSTRY() As String
        Get
            Return Me._INDUSTRY
        End Get
        Set
            If (String.Equals(Me._INDUSTRY, value) = false) Then
                Me._INDUSTRY = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int maps to a 32-bit Integer, so a count above Integer.MaxValue cannot be held. As with
    ''' HIERARCHY_LEVEL, Nothing and 0 stay distinct.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_OF_EMPLOYEES", DbType:="Int")>  _
    Public Property NUMBER_OF_EMPLOYEES() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_OF_EMPLOYEES
        End Get
        Set
            If (Me._NUMBER_OF_EMPLOYEES.Equals(value) = false) Then
                Me._NUMBER_OF_EMPLOYEES = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Holds another company's key by value only. No Association attribute is declared, so the
    ''' parent row is not loaded through this class and no key is checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property PARENTCOMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PARENTCOMPANYID
        End Get
        Set
            ' Nullable(Of Guid).Equals returns True when both sides are Nothing, so clearing an
            ' already empty parent id writes nothing.
            If (Me._PARENTCOMPANYID.Equals(value) = false) Then
                Me._PARENTCOMPANYID = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONE", DbType:="NVarChar(32)")>  _
    Public Property PHONE() As String
        Get
            Return Me._PHONE
        End Get
        Set
            If (String.Equals(Me._PHONE, value) = false) Then
                Me._PHONE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored apart from the three-character PRIVATE text column; updating one leaves the other as
    ''' it was.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit NOT NULL")>  _
    Public Property IS_PRIVATE() As Boolean
        Get
            Return Me._IS_PRIVATE
        End Get
        Set
            If ((Me._IS_PRIVATE = value)  _
                        = false) Then
                Me._IS_PRIVATE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Another NOT NULL text column of up to 128 characters. As with ACCESS_LEVEL, the setter takes
    ''' Nothing, so a value must be given before insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rule as RECORD_CREATOR: NOT NULL and up to 128 characters, with neither
    ''' checked by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set
            If (String.Equals(Me._RECORD_MANAGER, value) = false) Then
                Me._RECORD_MANAGER = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REFERRED_BY", DbType:="NVarChar(64)")>  _
    Public Property REFERRED_BY() As String
        Get
            Return Me._REFERRED_BY
        End Get
        Set
            If (String.Equals(Me._REFERRED_BY, value) = false) Then
                Me._REFERRED_BY = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGION", DbType:="NVarChar(64)")>  _
    Public Property REGION() As String
        Get
            Return Me._REGION
        End Get
        Set
            If (String.Equals(Me._REGION, value) = false) Then
                Me._REGION = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(18,2) keeps two decimal places and at most sixteen digits before the point, so a
    ''' value such as 1234.567 is not stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REVENUE", DbType:="Decimal(18,2)")>  _
    Public Property REVENUE() As System.Nullable(Of Decimal)
        Get
            Return Me._REVENUE
        End Get
        Set
            ' Decimal equality ignores scale, so setting 1.00 over a stored 1.0 counts as equal
            ' and the old representation is kept. Nothing on either side is handled by Equals.
            If (Me._REVENUE.Equals(value) = false) Then
                Me._REVENUE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The shipping columns are mapped exactly like the billing ones and are independent of both
    ''' them and ADDRESS_1 to ADDRESS_3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_1", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_ADDRESS_1() As String
        Get
            Return Me._SHIPPING_ADDRESS_1
        End Get
        Set
            If (String.Equals(Me._SHIPPING_ADDRESS_1, value) = false) Then
                Me._SHIPPING_ADDRESS_1 = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_2", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_ADDRESS_2() As String
        Get
            Return Me._SHIPPING_ADDRESS_2
        End Get
        Set
            If (String.Equals(Me._SHIPPING_ADDRESS_2, value) = false) Then
                Me._SHIPPING_ADDRESS_2 = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_3", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_ADDRESS_3() As String
        Get
            Return Me._SHIPPING_ADDRESS_3
        End Get
        Set
            If (String.Equals(Me._SHIPPING_ADDRESS_3, value) = false) Then
                Me._SHIPPING_ADDRESS_3 = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_CITY", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_CITY() As String
        Get
            Return Me._SHIPPING_CITY
        End Get
        Set
            If (String.Equals(Me._SHIPPING_CITY, value) = false) Then
                Me._SHIPPING_CITY = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_COUNTRY", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_COUNTRY() As String
        Get
            Return Me._SHIPPING_COUNTRY
        End Get
        Set
            If (String.Equals(Me._SHIPPING_COUNTRY, value) = false) Then
                Me._SHIPPING_COUNTRY = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_STATE", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_STATE() As String
        Get
            Return Me._SHIPPING_STATE
        End Get
        Set
            If (String.Equals(Me._SHIPPING_STATE, value) = false) Then
                Me._SHIPPING_STATE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ZIP_CODE", DbType:="NVarChar(256)")>  _
    Public Property SHIPPING_ZIP_CODE() As String
        Get
            Return Me._SHIPPING_ZIP_CODE
        End Get
        Set
            If (String.Equals(Me._SHIPPING_ZIP_CODE, value) = false) Then
                Me._SHIPPING_ZIP_CODE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(8) is a short limit next to most text columns here. The setter does not check
    ''' length, so a longer code is left to the database on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIC_CODE", DbType:="NVarChar(8)")>  _
    Public Property SIC_CODE() As String
        Get
            Return Me._SIC_CODE
        End Get
        Set
            If (String.Equals(Me._SIC_CODE, value) = false) Then
                Me._SIC_CODE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")>  _
    Public Property STATE() As String
        Get
            Return Me._STATE
        End Get
        Set
            If (String.Equals(Me._STATE, value) = false) Then
                Me._STATE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TERRITORY", DbType:="NVarChar(64)")>  _
    Public Property TERRITORY() As String
        Get
            Return Me._TERRITORY
        End Get
        Set
            If (String.Equals(Me._TERRITORY, value) = false) Then
                Me._TERRITORY = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column type limits this to 12 characters; as elsewhere, the setter does not check
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TICKER_SYMBOL", DbType:="NVarChar(12)")>  _
    Public Property TICKER_SYMBOL() As String
        Get
            Return Me._TICKER_SYMBOL
        End Get
        Set
            If (String.Equals(Me._TICKER_SYMBOL, value) = false) Then
                Me._TICKER_SYMBOL = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOLL_FREE_EXTENSION", DbType:="NVarChar(256)")>  _
    Public Property TOLL_FREE_EXTENSION() As String
        Get
            Return Me._TOLL_FREE_EXTENSION
        End Get
        Set
            If (String.Equals(Me._TOLL_FREE_EXTENSION, value) = false) Then
                Me._TOLL_FREE_EXTENSION = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Phone columns are NVarChar(32) while extension columns are NVarChar(256), so a long string
    ''' fits in an extension but not in a phone field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOLL_FREE_PHONE", DbType:="NVarChar(32)")>  _
    Public Property TOLL_FREE_PHONE() As String
        Get
            Return Me._TOLL_FREE_PHONE
        End Get
        Set
            If (String.Equals(Me._TOLL_FREE_PHONE, value) = false) Then
                Me._TOLL_FREE_PHONE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Takes up to 128 characters of text, with no format check on the value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SITE", DbType:="NVarChar(128)")>  _
    Public Property WEB_SITE() As String
        Get
            Return Me._WEB_SITE
        End Get
        Set
            If (String.Equals(Me._WEB_SITE, value) = false) Then
                Me._WEB_SITE = value
                
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")>  _
    Public Property ZIP_CODE() As String
        Get
            Return Me._ZIP_CODE
        End Get
        Set
            If (String.Equals(Me._ZIP_CODE, value) = false) Then
                Me._ZIP_CODE = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL and limited to three characters. A new instance holds Nothing here, so a value must
    ''' be set before insert, independently of HAS_DIVISIONS.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIVISIONS", DbType:="NVarChar(3) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property DIVISIONS() As String
        Get
            Return Me._DIVISIONS
        End Get
        Set
            If (String.Equals(Me._DIVISIONS, value) = false) Then
                Me._DIVISIONS = value
                
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PRIVATE is a VB keyword, so the property name is bracketed, and Name gives the plain column
    ''' name used in SQL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRIVATE", Storage:="_PRIVATE", DbType:="NVarChar(3) NOT NULL",  _
    CanBeNull:=false)>  _
    Public Property [PRIVATE]() As String
        Get
            Return Me._PRIVATE
        End Get
        Set
            ' Like the other setters, this one skips the write only when String.Equals finds the
            ' same text, case included; any other value, Nothing among them, is stored.
            If (String.Equals(Me._PRIVATE, value) = false) Then
                Me._PRIVATE = value
                
            End If
        End Set
    End Property
    
End Class
