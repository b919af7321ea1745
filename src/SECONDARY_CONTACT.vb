''' <summary>
''' Maps rows of dbo.SECONDARY_CONTACT to LINQ to SQL objects holding a second set of contact
''' details (address lines, city, state, zip, country, phones, e-mail, web site, names, title and
''' company), each tied to a primary contact through PRIMARY_CONTACTID. Three properties reach their
''' columns through Name:= because the property and column names differ. Privacy is held twice, as
''' the Bit SECONDARY_IS_PRIVATE and the three-character text SECONDARY_PRIVATE, and the class does
''' not keep the two in step. A DataContext fills the Storage fields directly when loading; setters
''' store only values that differ.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SECONDARY_CONTACT")>  _
Public Class SECONDARY_CONTACT
	
	''' <summary>
	''' Required Guid linking this row to a primary contact; the class exposes it only as a value,
	''' so matching it to that contact is done in queries.
	''' </summary>
	Private _PRIMARY_CONTACTID As System.Guid
	
	Private _SECONDARY_ADDRESS_1 As String
	
	Private _SECONDARY_ADDRESS_2 As String
	
	Private _SECONDARY_ADDRESS_3 As String
	
	Private _SECONDARY_CITY As String
	
	Private _SECONDARY_COMPANY As String
	
	Private _SECONDARY_CONTACT1 As String
	
	''' <summary>
	''' The row's own identifier, distinct from PRIMARY_CONTACTID; both are Guid columns and neither
	''' is marked IsPrimaryKey.
	''' </summary>
	Private _SECONDARY_CONTACTID As System.Guid
	
	Private _SECONDARY_COUNTRY As String
	
	Private _SECONDARY_E_MAIL As String
	
	Private _SECONDARY_FAX_PHONE As String
	
	Private _SECONDARY_FIRST_NAME As String
	
	Private _SECONDARY_ID_STATUS As String
	
	Private _SECONDARY_IS_PRIVATE As Boolean
	
	Private _SECONDARY_LAST_NAME As String
	
	Private _SECONDARY_MOBILE_PHONE As String
	
	Private _SECONDARY_PHONE As String
	
	Private _SECONDARY_PHONE_EXTENSION As String
	
	Private _SECONDARY_STATE As String
	
	Private _SECONDARY_TITLE As String
	
	Private _SECONDARY_WEB_SITE As String
	
	Private _SECONDARY_ZIP_CODE As String
	
	Private _SECONDARY_PRIVATE As String
	
	''' <summary>
	''' Every field starts as Nothing except the two Guid ids and the False flag; SECONDARY_PRIVATE
	''' is Nothing despite CanBeNull:=false until assigned.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIMARY_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PRIMARY_CONTACTID() As System.Guid
		Get
			Return Me._PRIMARY_CONTACTID
		End Get
		Set
			If ((Me._PRIMARY_CONTACTID = value)  _
						= false) Then
				Me._PRIMARY_CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_1", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_ADDRESS_1() As String
		Get
			Return Me._SECONDARY_ADDRESS_1
		End Get
		Set
			' String.Equals compares ordinally and accepts Nothing: assigning "Main St" over "main
			' st" stores the new case, while Nothing over Nothing does nothing.
			If (String.Equals(Me._SECONDARY_ADDRESS_1, value) = false) Then
				Me._SECONDARY_ADDRESS_1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_2", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_ADDRESS_2() As String
		Get
			Return Me._SECONDARY_ADDRESS_2
		End Get
		Set
			If (String.Equals(Me._SECONDARY_ADDRESS_2, value) = false) Then
				Me._SECONDARY_ADDRESS_2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_3", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_ADDRESS_3() As String
		Get
			Return Me._SECONDARY_ADDRESS_3
		End Get
		Set
			If (String.Equals(Me._SECONDARY_ADDRESS_3, value) = false) Then
				Me._SECONDARY_ADDRESS_3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_CITY", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_CITY() As String
		Get
			Return Me._SECONDARY_CITY
		End Get
		Set
			If (String.Equals(Me._SECONDARY_CITY, value) = false) Then
				Me._SECONDARY_CITY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SECONDARY_COMPANY and SECONDARY_CONTACT1 are separate 128-character texts; the class never
	''' fills one from the other.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_COMPANY", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_COMPANY() As String
		Get
			Return Me._SECONDARY_COMPANY
		End Get
		Set
			If (String.Equals(Me._SECONDARY_COMPANY, value) = false) Then
				Me._SECONDARY_COMPANY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column SECONDARY_CONTACT is read through property SECONDARY_CONTACT1; dropping Name:=
	''' would make LINQ to SQL look for a column named SECONDARY_CONTACT1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY_CONTACT", Storage:="_SECONDARY_CONTACT1", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_CONTACT1() As String
		Get
			Return Me._SECONDARY_CONTACT1
		End Get
		Set
			If (String.Equals(Me._SECONDARY_CONTACT1, value) = false) Then
				Me._SECONDARY_CONTACT1 = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SECONDARY_CONTACTID() As System.Guid
		Get
			Return Me._SECONDARY_CONTACTID
		End Get
		Set
			If ((Me._SECONDARY_CONTACTID = value)  _
						= false) Then
				Me._SECONDARY_CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_COUNTRY", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_COUNTRY() As String
		Get
			Return Me._SECONDARY_COUNTRY
		End Get
		Set
			If (String.Equals(Me._SECONDARY_COUNTRY, value) = false) Then
				Me._SECONDARY_COUNTRY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column name SECONDARY_E-MAIL contains a hyphen, which a VB identifier cannot hold, so
	''' Name:= binds it to SECONDARY_E_MAIL; keep the exact spelling when editing the attribute.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY_E-MAIL", Storage:="_SECONDARY_E_MAIL", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_E_MAIL() As String
		Get
			Return Me._SECONDARY_E_MAIL
		End Get
		Set
			If (String.Equals(Me._SECONDARY_E_MAIL, value) = false) Then
				Me._SECONDARY_E_MAIL = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_FAX_PHONE", DbType:="NVarChar(32)")>  _
	Public Property SECONDARY_FAX_PHONE() As String
		Get
			Return Me._SECONDARY_FAX_PHONE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_FAX_PHONE, value) = false) Then
				Me._SECONDARY_FAX_PHONE = value
			End If
		End Set
	End Property

    ''' <summary>
    ''' First names allow 64 characters and last names 128; a longer string is kept in the field
    ''' because no length is checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_FIRST_NAME", DbType:="NVarChar(64)")>  _
	Public Property SECONDARY_FIRST_NAME() As String
		Get
			Return Me._SECONDARY_FIRST_NAME
		End Get
		Set
			If (String.Equals(Me._SECONDARY_FIRST_NAME, value) = false) Then
				Me._SECONDARY_FIRST_NAME = value
			End If
		End Set
	End Property

    ''' <summary>
    ''' SECONDARY_ID/STATUS holds a slash, also invalid in a VB identifier, so it maps to
    ''' SECONDARY_ID_STATUS through Name:=.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY_ID/STATUS", Storage:="_SECONDARY_ID_STATUS", DbType:="NVarChar(128)")> _
	Public Property SECONDARY_ID_STATUS() As String
		Get
			Return Me._SECONDARY_ID_STATUS
		End Get
		Set
			If (String.Equals(Me._SECONDARY_ID_STATUS, value) = false) Then
				Me._SECONDARY_ID_STATUS = value
			End If
		End Set
	End Property

    ''' <summary>
    ''' Bit NOT NULL flag; the text column SECONDARY_PRIVATE is separate, so setting this to True
    ''' leaves that string as it was.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_IS_PRIVATE", DbType:="Bit NOT NULL")>  _
	Public Property SECONDARY_IS_PRIVATE() As Boolean
		Get
			Return Me._SECONDARY_IS_PRIVATE
		End Get
		Set
			If ((Me._SECONDARY_IS_PRIVATE = value)  _
						= false) Then
				Me._SECONDARY_IS_PRIVATE = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_LAST_NAME", DbType:="NVarChar(128)")>  _
	Public Property SECONDARY_LAST_NAME() As String
		Get
			Return Me._SECONDARY_LAST_NAME
		End Get
		Set
			If (String.Equals(Me._SECONDARY_LAST_NAME, value) = false) Then
				Me._SECONDARY_LAST_NAME = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_MOBILE_PHONE", DbType:="NVarChar(32)")>  _
	Public Property SECONDARY_MOBILE_PHONE() As String
		Get
			Return Me._SECONDARY_MOBILE_PHONE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_MOBILE_PHONE, value) = false) Then
				Me._SECONDARY_MOBILE_PHONE = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_PHONE", DbType:="NVarChar(32)")>  _
	Public Property SECONDARY_PHONE() As String
		Get
			Return Me._SECONDARY_PHONE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_PHONE, value) = false) Then
				Me._SECONDARY_PHONE = value
			End If
		End Set
	End Property

    ''' <summary>
    ''' The extension allows 256 characters while the phone columns allow 32; the setter enforces
    ''' neither limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_PHONE_EXTENSION", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_PHONE_EXTENSION() As String
		Get
			Return Me._SECONDARY_PHONE_EXTENSION
		End Get
		Set
			If (String.Equals(Me._SECONDARY_PHONE_EXTENSION, value) = false) Then
				Me._SECONDARY_PHONE_EXTENSION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_STATE", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_STATE() As String
		Get
			Return Me._SECONDARY_STATE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_STATE, value) = false) Then
				Me._SECONDARY_STATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_TITLE", DbType:="NVarChar(128)")>  _
	Public Property SECONDARY_TITLE() As String
		Get
			Return Me._SECONDARY_TITLE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_TITLE, value) = false) Then
				Me._SECONDARY_TITLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_WEB_SITE", DbType:="NVarChar(128)")>  _
	Public Property SECONDARY_WEB_SITE() As String
		Get
			Return Me._SECONDARY_WEB_SITE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_WEB_SITE, value) = false) Then
				Me._SECONDARY_WEB_SITE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The zip code column is NVarChar(256), so postal codes of any form are held as text; no
	''' format is checked.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ZIP_CODE", DbType:="NVarChar(256)")>  _
	Public Property SECONDARY_ZIP_CODE() As String
		Get
			Return Me._SECONDARY_ZIP_CODE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_ZIP_CODE, value) = false) Then
				Me._SECONDARY_ZIP_CODE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Three-character required text beside the Boolean SECONDARY_IS_PRIVATE; the class neither
	''' derives it from the flag nor checks that it fits three characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_PRIVATE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
	Public Property SECONDARY_PRIVATE() As String
		Get
			Return Me._SECONDARY_PRIVATE
		End Get
		Set
			If (String.Equals(Me._SECONDARY_PRIVATE, value) = false) Then
				Me._SECONDARY_PRIVATE = value
			End If
		End Set
	End Property
End Class
