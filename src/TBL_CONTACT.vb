' Maps one row of the dbo.TBL_CONTACT table to an object for LINQ to SQL, with one property per
' column and one per foreign-key association. Each column setter follows the same order: it
' returns early if the value is unchanged, raises PropertyChanging so the DataContext change
' tracker can capture the old values, writes the backing field, and then raises PropertyChanged
' with the column's name. Child rows live in EntitySets whose attach and detach callbacks point
' each child's back-reference at this contact. The parent links (company, three accessor roles,
' contact source) are EntityRefs whose setters update both ends and copy the parent's key into the
' matching ID field. The raw ID properties refuse changes once their association has been loaded
' or assigned, so a key and the object it refers to cannot drift apart.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' Binds the class to the dbo.TBL_CONTACT table. The two notification interfaces let a DataContext
''' follow changes through events instead of keeping a private copy of every entity's original
''' values.
''' </summary>
<Table(Name:="dbo.TBL_CONTACT")> _
Public Class TBL_CONTACT
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One args object is shared by every instance and every PropertyChanging raise, so raising
	''' that event allocates nothing. Because it carries no property name, listeners learn only that
	''' this contact is about to change, not which member.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' The backing fields are the Storage targets named in the column attributes. LINQ to SQL
	''' writes them directly when it materializes a row, so loading from the database fires no
	''' change events and bypasses the setter guards.
	''' </summary>
	Private _CONTACTID As System.Guid
	
	Private _TYPENUM As Byte
	
	Private _LASTNAME As String
	
	Private _FIRSTNAME As String
	
	Private _MIDDLENAME As String
	
	Private _NAMEPREFIX As String
	
	Private _NAMESUFFIX As String
	
	Private _SALUTATION As String
	
	Private _FULLNAME As String
	
	Private _CATEGORY As String
	
	Private _ISPRIVATE As Boolean
	
	Private _ISIMPORTED As Boolean
	
	Private _JOBTITLE As String
	
	Private _DEPARTMENT As String
	
	''' <summary>
	''' This is nullable because the COMPANYID column allows NULL. A contact without a company has
	''' no value here, and TBL_COMPANY then resolves to Nothing.
	''' </summary>
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _COMPANYNAME As String
	
	Private _CONTACTWEBADDRESS As String
	
	Private _LASTMEETDATE As System.Nullable(Of Date)
	
	Private _LASTREACHDATE As System.Nullable(Of Date)
	
	Private _LASTATTEMPTDATE As System.Nullable(Of Date)
	
	Private _LASTLETTERDATE As System.Nullable(Of Date)
	
	Private _LASTRESULTS As String
	
	Private _LASTEMAILDATE As System.Nullable(Of Date)
	
	Private _REFERREDBY As String
	
	Private _SPOUSENAME As String
	
	Private _BIRTHDATE As System.Nullable(Of Date)
	
	Private _INSTANTMSGID As String
	
	Private _USER1 As String
	
	Private _USER2 As String
	
	Private _USER3 As String
	
	Private _USER4 As String
	
	Private _USER5 As String
	
	Private _USER6 As String
	
	Private _USER7 As String
	
	Private _USER8 As String
	
	Private _USER9 As String
	
	Private _USER10 As String
	
	''' <summary>
	''' MANAGEUSERID and CREATEUSERID are plain Guids because their columns are NOT NULL. EDITUSERID
	''' is nullable, so a contact may have no editor.
	''' </summary>
	Private _MANAGEUSERID As System.Guid
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	''' <summary>
	''' Fields prefixed CUST_ map to further columns of the same table. Their setters behave exactly
	''' like those of the other columns.
	''' </summary>
	Private _CUST_CustomerID_081052875 As String
	
	Private _CUST_LastYrsPurchases_081256484 As System.Nullable(Of Decimal)
	
	Private _CUST_Trivia_081318328 As String
	
	''' <summary>
	''' This is held as a LINQ Binary, an immutable wrapper over the VarBinary(MAX) bytes. Changing
	''' the photo therefore means assigning a new Binary, not editing the bytes in place.
	''' </summary>
	Private _CUST_Photo_081345796 As System.Data.Linq.Binary
	
	Private _CUST_KeyContact_081409640 As Boolean
	
	Private _CUST_FirstPurchase_081530453 As System.Nullable(Of Date)
	
	''' <summary>
	''' This is the backing field for the computed ISUSER column. Submitting changes refreshes it
	''' from the database.
	''' </summary>
	Private _ISUSER As System.Nullable(Of Boolean)
	
	Private _IMPORTDATE As System.Nullable(Of Date)
	
	Private _CUST_EmailPermission_060444292 As String
	
	Private _CUST_SnapshotContactRank_070520185 As System.Nullable(Of Integer)
	
	Private _CUST_SnapshotContactGrade_070613702 As String
	
	Private _CUST_SnapshotFavorites_071014955 As String
	
	Private _CUST_SnapshotWhoIs_071038693 As String
	
	''' <summary>
	''' Each EntitySet below holds the rows of another table whose CONTACTID points at this contact.
	''' </summary>
	Private _TBL_ADDRESS As EntitySet(Of TBL_ADDRESS)
	
	Private _TBL_AL_LINK As EntitySet(Of TBL_AL_LINK)
	
	Private _TBL_COMPANY_CONTACT As EntitySet(Of TBL_COMPANY_CONTACT)
	
	Private _TBL_CONTACT_ACL As EntitySet(Of TBL_CONTACT_ACL)
	
	Private _TBL_CONTACT_ACTIVITY As EntitySet(Of TBL_CONTACT_ACTIVITY)
	
	''' <summary>
	''' Each EntityRef holds at most one entity reached through a key column of this row. Until that
	''' entity is loaded or assigned, HasLoadedOrAssignedValue is False and the matching ID property
	''' may be changed freely.
	''' </summary>
	Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
	
	''' <summary>
	''' _TBL_ACCESSOR, _EDITUSER and _MANAGEUSER all refer to TBL_ACCESSOR rows, but through
	''' different key columns (CREATEUSERID, EDITUSERID and MANAGEUSERID). One accessor can
	''' therefore fill any mix of the three roles.
	''' </summary>
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_CONTACT_HISTORY As EntitySet(Of TBL_CONTACT_HISTORY)
	
	Private _MANAGEUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_CONTACT_NOTE As EntitySet(Of TBL_CONTACT_NOTE)
	
	Private _TBL_CONTACT_OPPORTUNITY As EntitySet(Of TBL_CONTACT_OPPORTUNITY)
	
	''' <summary>
	''' Unlike the other EntityRefs, this one is the parent side of a one-to-one link. The key lives
	''' on the TBL_CONTACT_SOURCE row, not on this one.
	''' </summary>
	Private _TBL_CONTACT_SOURCE As EntityRef(Of TBL_CONTACT_SOURCE)
	
	Private _TBL_EMAIL As EntitySet(Of TBL_EMAIL)
	
	Private _TBL_GROUP_CONTACT As EntitySet(Of TBL_GROUP_CONTACT)
	
	Private _TBL_PHONE As EntitySet(Of TBL_PHONE)
	
	''' <summary>
	''' Creates every association holder before any property can be read. The getters return these
	''' fields directly, so a contact built with New never hands back Nothing for a child
	''' collection.
	''' </summary>
	Public Sub New()
		MyBase.New
		' Passing attach and detach handlers means that adding an address to this set runs
		' attach_TBL_ADDRESS, which points the address's TBL_CONTACT here. Removing one runs
		' detach_TBL_ADDRESS. Every EntitySet below is wired the same way with its own pair.
		Me._TBL_ADDRESS = New EntitySet(Of TBL_ADDRESS)(AddressOf Me.attach_TBL_ADDRESS, AddressOf Me.detach_TBL_ADDRESS)
		Me._TBL_AL_LINK = New EntitySet(Of TBL_AL_LINK)(AddressOf Me.attach_TBL_AL_LINK, AddressOf Me.detach_TBL_AL_LINK)
		Me._TBL_COMPANY_CONTACT = New EntitySet(Of TBL_COMPANY_CONTACT)(AddressOf Me.attach_TBL_COMPANY_CONTACT, AddressOf Me.detach_TBL_COMPANY_CONTACT)
		Me._TBL_CONTACT_ACL = New EntitySet(Of TBL_CONTACT_ACL)(AddressOf Me.attach_TBL_CONTACT_ACL, AddressOf Me.detach_TBL_CONTACT_ACL)
		Me._TBL_CONTACT_ACTIVITY = New EntitySet(Of TBL_CONTACT_ACTIVITY)(AddressOf Me.attach_TBL_CONTACT_ACTIVITY, AddressOf Me.detach_TBL_CONTACT_ACTIVITY)
		' EntityRefs start empty and unloaded. That is what allows COMPANYID, CREATEUSERID,
		' EDITUSERID and MANAGEUSERID to be set before any parent object is assigned.
		Me._TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
		Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)
		Me._EDITUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._TBL_CONTACT_HISTORY = New EntitySet(Of TBL_CONTACT_HISTORY)(AddressOf Me.attach_TBL_CONTACT_HISTORY, AddressOf Me.detach_TBL_CONTACT_HISTORY)
		Me._MANAGEUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._TBL_CONTACT_NOTE = New EntitySet(Of TBL_CONTACT_NOTE)(AddressOf Me.attach_TBL_CONTACT_NOTE, AddressOf Me.detach_TBL_CONTACT_NOTE)
		Me._TBL_CONTACT_OPPORTUNITY = New EntitySet(Of TBL_CONTACT_OPPORTUNITY)(AddressOf Me.attach_TBL_CONTACT_OPPORTUNITY, AddressOf Me.detach_TBL_CONTACT_OPPORTUNITY)
		Me._TBL_CONTACT_SOURCE = New EntityRef(Of TBL_CONTACT_SOURCE)
		Me._TBL_EMAIL = New EntitySet(Of TBL_EMAIL)(AddressOf Me.attach_TBL_EMAIL, AddressOf Me.detach_TBL_EMAIL)
		Me._TBL_GROUP_CONTACT = New EntitySet(Of TBL_GROUP_CONTACT)(AddressOf Me.attach_TBL_GROUP_CONTACT, AddressOf Me.detach_TBL_GROUP_CONTACT)
		Me._TBL_PHONE = New EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
	End Sub
	
	''' <summary>
	''' Primary key. LINQ to SQL identifies tracked instances by this value. It is not marked as
	''' database-generated, so the caller must assign a Guid before inserting a new contact.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONTACTID() As System.Guid
		Get
			Return Me._CONTACTID
		End Get
		Set
			' The unchanged-value guard means assigning the same key again raises no events and
			' does not mark the contact as modified.
			If ((Me._CONTACTID = value)  _
						= false) Then
				' PropertyChanging must fire before the field is overwritten, because the change
				' tracker reacts to it by capturing the current values. Swapping these two steps
				' would make the tracker record the new value as the original.
				Me.SendPropertyChanging
				Me._CONTACTID = value
				Me.SendPropertyChanged("CONTACTID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' TinyInt NOT NULL maps to Byte, which limits TYPENUM to 0 through 255. The computed ISUSER
	''' column is derived from it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TYPENUM() As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set
			If ((Me._TYPENUM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TYPENUM = value
				Me.SendPropertyChanged("TYPENUM")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(128) caps the stored text at 128 characters. The setter does no length check, so
	''' the length limit is applied only by the database when changes are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTNAME", DbType:="NVarChar(128)")>  _
	Public Property LASTNAME() As String
		Get
			Return Me._LASTNAME
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally.
			' Changing "smith" to "Smith" therefore counts as a change, while assigning Nothing to
			' a name that is already Nothing does not.
			If (String.Equals(Me._LASTNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._LASTNAME = value
				Me.SendPropertyChanged("LASTNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")>  _
	Public Property FIRSTNAME() As String
		Get
			Return Me._FIRSTNAME
		End Get
		Set
			If (String.Equals(Me._FIRSTNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._FIRSTNAME = value
				Me.SendPropertyChanged("FIRSTNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MIDDLENAME", DbType:="NVarChar(64)")>  _
	Public Property MIDDLENAME() As String
		Get
			Return Me._MIDDLENAME
		End Get
		Set
			If (String.Equals(Me._MIDDLENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._MIDDLENAME = value
				Me.SendPropertyChanged("MIDDLENAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAMEPREFIX", DbType:="NVarChar(32)")>  _
	Public Property NAMEPREFIX() As String
		Get
			Return Me._NAMEPREFIX
		End Get
		Set
			If (String.Equals(Me._NAMEPREFIX, value) = false) Then
				Me.SendPropertyChanging
				Me._NAMEPREFIX = value
				Me.SendPropertyChanged("NAMEPREFIX")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAMESUFFIX", DbType:="NVarChar(32)")>  _
	Public Property NAMESUFFIX() As String
		Get
			Return Me._NAMESUFFIX
		End Get
		Set
			If (String.Equals(Me._NAMESUFFIX, value) = false) Then
				Me.SendPropertyChanging
				Me._NAMESUFFIX = value
				Me.SendPropertyChanged("NAMESUFFIX")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SALUTATION", DbType:="NVarChar(32)")>  _
	Public Property SALUTATION() As String
		Get
			Return Me._SALUTATION
		End Get
		Set
			If (String.Equals(Me._SALUTATION, value) = false) Then
				Me.SendPropertyChanging
				Me._SALUTATION = value
				Me.SendPropertyChanged("SALUTATION")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FULLNAME", DbType:="NVarChar(128)")>  _
	Public Property FULLNAME() As String
		Get
			Return Me._FULLNAME
		End Get
		Set
			If (String.Equals(Me._FULLNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._FULLNAME = value
				Me.SendPropertyChanged("FULLNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CATEGORY", DbType:="NVarChar(128)")>  _
	Public Property CATEGORY() As String
		Get
			Return Me._CATEGORY
		End Get
		Set
			If (String.Equals(Me._CATEGORY, value) = false) Then
				Me.SendPropertyChanging
				Me._CATEGORY = value
				Me.SendPropertyChanged("CATEGORY")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit NOT NULL maps to a non-nullable Boolean, so every contact row carries a definite True or
	''' False here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIVATE() As Boolean
		Get
			Return Me._ISPRIVATE
		End Get
		Set
			If ((Me._ISPRIVATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPRIVATE = value
				Me.SendPropertyChanged("ISPRIVATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISIMPORTED", DbType:="Bit NOT NULL")>  _
	Public Property ISIMPORTED() As Boolean
		Get
			Return Me._ISIMPORTED
		End Get
		Set
			If ((Me._ISIMPORTED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISIMPORTED = value
				Me.SendPropertyChanged("ISIMPORTED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JOBTITLE", DbType:="NVarChar(128)")>  _
	Public Property JOBTITLE() As String
		Get
			Return Me._JOBTITLE
		End Get
		Set
			If (String.Equals(Me._JOBTITLE, value) = false) Then
				Me.SendPropertyChanging
				Me._JOBTITLE = value
				Me.SendPropertyChanged("JOBTITLE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPARTMENT", DbType:="NVarChar(128)")>  _
	Public Property DEPARTMENT() As String
		Get
			Return Me._DEPARTMENT
		End Get
		Set
			If (String.Equals(Me._DEPARTMENT, value) = false) Then
				Me.SendPropertyChanging
				Me._DEPARTMENT = value
				Me.SendPropertyChanged("DEPARTMENT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._COMPANYID
		End Get
		Set
			' Nullable(Of Guid).Equals treats two empty values as equal and an empty value and a
			' set value as different. Clearing an already-null COMPANYID is therefore a no-op.
			If (Me._COMPANYID.Equals(value) = false) Then
				' Once a company object has been loaded or assigned, the key can only change
				' through TBL_COMPANY. A direct write here would leave COMPANYID naming one
				' company while TBL_COMPANY still held another.
				If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._COMPANYID = value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(128)")>  _
	Public Property COMPANYNAME() As String
		Get
			Return Me._COMPANYNAME
		End Get
		Set
			If (String.Equals(Me._COMPANYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COMPANYNAME = value
				Me.SendPropertyChanged("COMPANYNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTWEBADDRESS", DbType:="NVarChar(128)")>  _
	Public Property CONTACTWEBADDRESS() As String
		Get
			Return Me._CONTACTWEBADDRESS
		End Get
		Set
			If (String.Equals(Me._CONTACTWEBADDRESS, value) = false) Then
				Me.SendPropertyChanging
				Me._CONTACTWEBADDRESS = value
				Me.SendPropertyChanged("CONTACTWEBADDRESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTMEETDATE", DbType:="DateTime")>  _
	Public Property LASTMEETDATE() As System.Nullable(Of Date)
		Get
			Return Me._LASTMEETDATE
		End Get
		Set
			' Nullable(Of Date).Equals first compares whether each side has a value, then compares
			' the dates. Setting a missing date to Nothing raises nothing, while any difference in
			' ticks, even one second, raises both events.
			If (Me._LASTMEETDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LASTMEETDATE = value
				Me.SendPropertyChanged("LASTMEETDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTREACHDATE", DbType:="DateTime")>  _
	Public Property LASTREACHDATE() As System.Nullable(Of Date)
		Get
			Return Me._LASTREACHDATE
		End Get
		Set
			If (Me._LASTREACHDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LASTREACHDATE = value
				Me.SendPropertyChanged("LASTREACHDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTATTEMPTDATE", DbType:="DateTime")>  _
	Public Property LASTATTEMPTDATE() As System.Nullable(Of Date)
		Get
			Return Me._LASTATTEMPTDATE
		End Get
		Set
			If (Me._LASTATTEMPTDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LASTATTEMPTDATE = value
				Me.SendPropertyChanged("LASTATTEMPTDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTLETTERDATE", DbType:="DateTime")>  _
	Public Property LASTLETTERDATE() As System.Nullable(Of Date)
		Get
			Return Me._LASTLETTERDATE
		End Get
		Set
			If (Me._LASTLETTERDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LASTLETTERDATE = value
				Me.SendPropertyChanged("LASTLETTERDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTRESULTS", DbType:="NVarChar(128)")>  _
	Public Property LASTRESULTS() As String
		Get
			Return Me._LASTRESULTS
		End Get
		Set
			If (String.Equals(Me._LASTRESULTS, value) = false) Then
				Me.SendPropertyChanging
				Me._LASTRESULTS = value
				Me.SendPropertyChanged("LASTRESULTS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTEMAILDATE", DbType:="DateTime")>  _
	Public Property LASTEMAILDATE() As System.Nullable(Of Date)
		Get
			Return Me._LASTEMAILDATE
		End Get
		Set
			If (Me._LASTEMAILDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LASTEMAILDATE = value
				Me.SendPropertyChanged("LASTEMAILDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REFERREDBY", DbType:="NVarChar(64)")>  _
	Public Property REFERREDBY() As String
		Get
			Return Me._REFERREDBY
		End Get
		Set
			If (String.Equals(Me._REFERREDBY, value) = false) Then
				Me.SendPropertyChanging
				Me._REFERREDBY = value
				Me.SendPropertyChanged("REFERREDBY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPOUSENAME", DbType:="NVarChar(64)")>  _
	Public Property SPOUSENAME() As String
		Get
			Return Me._SPOUSENAME
		End Get
		Set
			If (String.Equals(Me._SPOUSENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._SPOUSENAME = value
				Me.SendPropertyChanged("SPOUSENAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BIRTHDATE", DbType:="DateTime")>  _
	Public Property BIRTHDATE() As System.Nullable(Of Date)
		Get
			Return Me._BIRTHDATE
		End Get
		Set
			If (Me._BIRTHDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._BIRTHDATE = value
				Me.SendPropertyChanged("BIRTHDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANTMSGID", DbType:="NVarChar(16)")>  _
	Public Property INSTANTMSGID() As String
		Get
			Return Me._INSTANTMSGID
		End Get
		Set
			If (String.Equals(Me._INSTANTMSGID, value) = false) Then
				Me.SendPropertyChanging
				Me._INSTANTMSGID = value
				Me.SendPropertyChanged("INSTANTMSGID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' USER1 through USER10 are free-text columns. USER7 to USER9 allow 75 characters and the
	''' others 64, so a 70-character value fits USER7 but not USER1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER1", DbType:="NVarChar(64)")>  _
	Public Property USER1() As String
		Get
			Return Me._USER1
		End Get
		Set
			If (String.Equals(Me._USER1, value) = false) Then
				Me.SendPropertyChanging
				Me._USER1 = value
				Me.SendPropertyChanged("USER1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER2", DbType:="NVarChar(64)")>  _
	Public Property USER2() As String
		Get
			Return Me._USER2
		End Get
		Set
			If (String.Equals(Me._USER2, value) = false) Then
				Me.SendPropertyChanging
				Me._USER2 = value
				Me.SendPropertyChanged("USER2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER3", DbType:="NVarChar(64)")>  _
	Public Property USER3() As String
		Get
			Return Me._USER3
		End Get
		Set
			If (String.Equals(Me._USER3, value) = false) Then
				Me.SendPropertyChanging
				Me._USER3 = value
				Me.SendPropertyChanged("USER3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER4", DbType:="NVarChar(64)")>  _
	Public Property USER4() As String
		Get
			Return Me._USER4
		End Get
		Set
			If (String.Equals(Me._USER4, value) = false) Then
				Me.SendPropertyChanging
				Me._USER4 = value
				Me.SendPropertyChanged("USER4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER5", DbType:="NVarChar(64)")>  _
	Public Property USER5() As String
		Get
			Return Me._USER5
		End Get
		Set
			If (String.Equals(Me._USER5, value) = false) Then
				Me.SendPropertyChanging
				Me._USER5 = value
				Me.SendPropertyChanged("USER5")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER6", DbType:="NVarChar(64)")>  _
	Public Property USER6() As String
		Get
			Return Me._USER6
		End Get
		Set
			If (String.Equals(Me._USER6, value) = false) Then
				Me.SendPropertyChanging
				Me._USER6 = value
				Me.SendPropertyChanged("USER6")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER7", DbType:="NVarChar(75)")>  _
	Public Property USER7() As String
		Get
			Return Me._USER7
		End Get
		Set
			If (String.Equals(Me._USER7, value) = false) Then
				Me.SendPropertyChanging
				Me._USER7 = value
				Me.SendPropertyChanged("USER7")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER8", DbType:="NVarChar(75)")>  _
	Public Property USER8() As String
		Get
			Return Me._USER8
		End Get
		Set
			If (String.Equals(Me._USER8, value) = false) Then
				Me.SendPropertyChanging
				Me._USER8 = value
				Me.SendPropertyChanged("USER8")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER9", DbType:="NVarChar(75)")>  _
	Public Property USER9() As String
		Get
			Return Me._USER9
		End Get
		Set
			If (String.Equals(Me._USER9, value) = false) Then
				Me.SendPropertyChanging
				Me._USER9 = value
				Me.SendPropertyChanged("USER9")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER10", DbType:="NVarChar(64)")>  _
	Public Property USER10() As String
		Get
			Return Me._USER10
		End Get
		Set
			If (String.Equals(Me._USER10, value) = false) Then
				Me.SendPropertyChanging
				Me._USER10 = value
				Me.SendPropertyChanged("USER10")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is the required key behind MANAGEUSER. Like the other key setters, it throws
	''' ForeignKeyReferenceAlreadyHasValueException once the related accessor is already present.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property MANAGEUSERID() As System.Guid
		Get
			Return Me._MANAGEUSERID
		End Get
		Set
			If ((Me._MANAGEUSERID = value)  _
						= false) Then
				If Me._MANAGEUSER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._MANAGEUSERID = value
				Me.SendPropertyChanged("MANAGEUSERID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is the key behind the TBL_ACCESSOR association. After that entity is loaded or
	''' assigned, the creator can only be changed through TBL_ACCESSOR.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			' Date's <> compares ticks only. Two values that differ only in Kind, such as local
			' versus UTC with equal ticks, count as equal and raise no events.
			If (Me._CREATEDATE <> value) Then
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			' This is guarded by _EDITUSER in the same way COMPANYID is guarded by _TBL_COMPANY.
			If (Me._EDITUSERID.Equals(value) = false) Then
				If Me._EDITUSER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(8) is the shortest text limit in this table. A nine-character value passes the
	''' setter, and the database alone decides what happens to it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_CustomerID_081052875", DbType:="NVarChar(8)")>  _
	Public Property CUST_CustomerID_081052875() As String
		Get
			Return Me._CUST_CustomerID_081052875
		End Get
		Set
			If (String.Equals(Me._CUST_CustomerID_081052875, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_CustomerID_081052875 = value
				Me.SendPropertyChanged("CUST_CustomerID_081052875")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(7,0) holds whole numbers of up to seven digits, from -9999999 to 9999999. The setter
	''' accepts any Decimal, including fractions and larger values, and how those are stored is left
	''' to the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_LastYrsPurchases_081256484", DbType:="Decimal(7,0)")>  _
	Public Property CUST_LastYrsPurchases_081256484() As System.Nullable(Of Decimal)
		Get
			Return Me._CUST_LastYrsPurchases_081256484
		End Get
		Set
			If (Me._CUST_LastYrsPurchases_081256484.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_LastYrsPurchases_081256484 = value
				Me.SendPropertyChanged("CUST_LastYrsPurchases_081256484")
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never keeps this large text column out of the optimistic concurrency comparison.
	''' An update is then not rejected just because someone else changed this column after the row
	''' was read.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_Trivia_081318328", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CUST_Trivia_081318328() As String
		Get
			Return Me._CUST_Trivia_081318328
		End Get
		Set
			If (String.Equals(Me._CUST_Trivia_081318328, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_Trivia_081318328 = value
				Me.SendPropertyChanged("CUST_Trivia_081318328")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_Photo_081345796", DbType:="VarBinary(MAX)", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CUST_Photo_081345796() As System.Data.Linq.Binary
		Get
			Return Me._CUST_Photo_081345796
		End Get
		Set
			' Object.Equals returns True when both sides are Nothing and False when only one is.
			' Otherwise it defers to Binary's own Equals, which compares byte contents rather than
			' references.
			If (Object.Equals(Me._CUST_Photo_081345796, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_Photo_081345796 = value
				Me.SendPropertyChanged("CUST_Photo_081345796")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is another Bit NOT NULL column, so unlike ISUSER it cannot be empty.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_KeyContact_081409640", DbType:="Bit NOT NULL")>  _
	Public Property CUST_KeyContact_081409640() As Boolean
		Get
			Return Me._CUST_KeyContact_081409640
		End Get
		Set
			If ((Me._CUST_KeyContact_081409640 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CUST_KeyContact_081409640 = value
				Me.SendPropertyChanged("CUST_KeyContact_081409640")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_FirstPurchase_081530453", DbType:="DateTime")>  _
	Public Property CUST_FirstPurchase_081530453() As System.Nullable(Of Date)
		Get
			Return Me._CUST_FirstPurchase_081530453
		End Get
		Set
			If (Me._CUST_FirstPurchase_081530453.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_FirstPurchase_081530453 = value
				Me.SendPropertyChanged("CUST_FirstPurchase_081530453")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ISUSER is a computed column whose expression turns TYPENUM 1 into True and any other
	''' TYPENUM, such as 0 or 2, into False. IsDbGenerated keeps it out of INSERT and UPDATE
	''' statements, and AutoSync.Always reads it back after each insert or update. The property
	''' therefore reflects a new TYPENUM only after changes are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISUSER", AutoSync:=AutoSync.Always, DbType:="Bit", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([bit],case [TYPENUM] when (1) then (1) else (0) end,(0)))")>  _
	Public Property ISUSER() As System.Nullable(Of Boolean)
		Get
			Return Me._ISUSER
		End Get
		Set
			' Assigning ISUSER changes only the in-memory value and raises the usual events. The
			' next submit overwrites it with the value the database computes.
			If (Me._ISUSER.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ISUSER = value
				Me.SendPropertyChanged("ISUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORTDATE", DbType:="DateTime")>  _
	Public Property IMPORTDATE() As System.Nullable(Of Date)
		Get
			Return Me._IMPORTDATE
		End Get
		Set
			If (Me._IMPORTDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IMPORTDATE = value
				Me.SendPropertyChanged("IMPORTDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_EmailPermission_060444292", DbType:="NVarChar(20)")>  _
	Public Property CUST_EmailPermission_060444292() As String
		Get
			Return Me._CUST_EmailPermission_060444292
		End Get
		Set
			If (String.Equals(Me._CUST_EmailPermission_060444292, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_EmailPermission_060444292 = value
				Me.SendPropertyChanged("CUST_EmailPermission_060444292")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is a nullable Int, so an unset rank is empty rather than zero.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_SnapshotContactRank_070520185", DbType:="Int")>  _
	Public Property CUST_SnapshotContactRank_070520185() As System.Nullable(Of Integer)
		Get
			Return Me._CUST_SnapshotContactRank_070520185
		End Get
		Set
			If (Me._CUST_SnapshotContactRank_070520185.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_SnapshotContactRank_070520185 = value
				Me.SendPropertyChanged("CUST_SnapshotContactRank_070520185")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_SnapshotContactGrade_070613702", DbType:="NVarChar(50)")>  _
	Public Property CUST_SnapshotContactGrade_070613702() As String
		Get
			Return Me._CUST_SnapshotContactGrade_070613702
		End Get
		Set
			If (String.Equals(Me._CUST_SnapshotContactGrade_070613702, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_SnapshotContactGrade_070613702 = value
				Me.SendPropertyChanged("CUST_SnapshotContactGrade_070613702")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Like the Trivia column, both NVarChar(MAX) snapshot columns are excluded from concurrency
	''' checks.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_SnapshotFavorites_071014955", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CUST_SnapshotFavorites_071014955() As String
		Get
			Return Me._CUST_SnapshotFavorites_071014955
		End Get
		Set
			If (String.Equals(Me._CUST_SnapshotFavorites_071014955, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_SnapshotFavorites_071014955 = value
				Me.SendPropertyChanged("CUST_SnapshotFavorites_071014955")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_SnapshotWhoIs_071038693", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CUST_SnapshotWhoIs_071038693() As String
		Get
			Return Me._CUST_SnapshotWhoIs_071038693
		End Get
		Set
			If (String.Equals(Me._CUST_SnapshotWhoIs_071038693, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_SnapshotWhoIs_071038693 = value
				Me.SendPropertyChanged("CUST_SnapshotWhoIs_071038693")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey and OtherKey both name CONTACTID, so the set holds the TBL_ADDRESS rows whose
	''' CONTACTID equals this contact's key. The CASCADE delete rule describes the key as cascading
	''' deletes from the contact to those rows.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_CONTACTID_FK", Storage:="_TBL_ADDRESS", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ADDRESS() As EntitySet(Of TBL_ADDRESS)
		Get
			Return Me._TBL_ADDRESS
		End Get
		Set
			' Assign replaces the set's contents rather than the set object. The field therefore
			' keeps its attach and detach handlers, and every entity moving in or out passes
			' through them.
			Me._TBL_ADDRESS.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_LINK_CONTACTID_FK", Storage:="_TBL_AL_LINK", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_AL_LINK() As EntitySet(Of TBL_AL_LINK)
		Get
			Return Me._TBL_AL_LINK
		End Get
		Set
			Me._TBL_AL_LINK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CONTACT_CONTACTID_FK", Storage:="_TBL_COMPANY_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_CONTACT() As EntitySet(Of TBL_COMPANY_CONTACT)
		Get
			Return Me._TBL_COMPANY_CONTACT
		End Get
		Set
			Me._TBL_COMPANY_CONTACT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACL_CONTACTID_FK", Storage:="_TBL_CONTACT_ACL", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_ACL() As EntitySet(Of TBL_CONTACT_ACL)
		Get
			Return Me._TBL_CONTACT_ACL
		End Get
		Set
			Me._TBL_CONTACT_ACL.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Activity rows follow the same contact-keyed, cascading pattern as addresses.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACTIVITY_CONTACTID_FK", Storage:="_TBL_CONTACT_ACTIVITY", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_ACTIVITY() As EntitySet(Of TBL_CONTACT_ACTIVITY)
		Get
			Return Me._TBL_CONTACT_ACTIVITY
		End Get
		Set
			Me._TBL_CONTACT_ACTIVITY.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' IsForeignKey marks this row as the child: COMPANYID here refers to COMPANYID on TBL_COMPANY.
	''' The company's TBL_CONTACT set is the other end of the link.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true)>  _
	Public Property TBL_COMPANY() As TBL_COMPANY
		Get
			Return Me._TBL_COMPANY.Entity
		End Get
		Set
			' The old parent is captured before anything changes, because both ends of the link
			' have to be updated.
			Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
			' The second condition lets a first assignment through even when the value matches.
			' For example, assigning Nothing to a never-loaded reference still marks it as
			' assigned and sets COMPANYID to match.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' The reference is cleared before this contact is removed from the old
					' company's collection. If that removal calls back into this setter with
					' Nothing, the guard finds nothing to change and the recursion stops.
					Me._TBL_COMPANY.Entity = Nothing
					previousValue.TBL_CONTACT.Remove(Me)
				End If
				Me._TBL_COMPANY.Entity = value
				If (Not (value) Is Nothing) Then
					' The new company is stored before this contact joins its collection. A
					' callback that sets TBL_COMPANY to the same company again then ends at the
					' equality guard.
					value.TBL_CONTACT.Add(Me)
					' The key is written to the field rather than through COMPANYID, because that
					' setter would throw now that the reference holds a value. For example, moving
					' a contact from company A to company B removes it from A.TBL_CONTACT, adds it
					' to B.TBL_CONTACT and sets COMPANYID to B's key.
					Me._COMPANYID = value.COMPANYID
				Else
					' Clearing the company leaves COMPANYID without a value, matching the nullable
					' column.
					Me._COMPANYID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_COMPANY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			' This is the same two-sided update as TBL_COMPANY. It links through the accessor's
			' TBL_CONTACT collection and copies ACCESSORID into CREATEUSERID.
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_CONTACT.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_CONTACT.Add(Me)
					Me._CREATEUSERID = value.ACCESSORID
				Else
					' CREATEUSERID is a non-nullable Guid, so clearing the creator stores the Guid
					' default rather than an empty value.
					Me._CREATEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property EDITUSER() As TBL_ACCESSOR
		Get
			Return Me._EDITUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._EDITUSER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._EDITUSER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._EDITUSER.Entity = Nothing
					' The editor role uses the accessor's CONTACT_EDITUSERID_FK collection, which
					' is separate from TBL_CONTACT so that one accessor's created contacts and
					' edited contacts stay in different lists.
					previousValue.CONTACT_EDITUSERID_FK.Remove(Me)
				End If
				Me._EDITUSER.Entity = value
				If (Not (value) Is Nothing) Then
					value.CONTACT_EDITUSERID_FK.Add(Me)
					Me._EDITUSERID = value.ACCESSORID
				Else
					' Clearing the editor leaves EDITUSERID without a value, which the nullable
					' column allows.
					Me._EDITUSERID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("EDITUSER")
			End If
		End Set
	End Property
	
	''' <summary>
	''' History rows are keyed and cascaded on CONTACTID like the other child sets.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_HISTORY_CONTACTID_FK", Storage:="_TBL_CONTACT_HISTORY", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_HISTORY() As EntitySet(Of TBL_CONTACT_HISTORY)
		Get
			Return Me._TBL_CONTACT_HISTORY
		End Get
		Set
			Me._TBL_CONTACT_HISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_MANAGEUSERID_FK", Storage:="_MANAGEUSER", ThisKey:="MANAGEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property MANAGEUSER() As TBL_ACCESSOR
		Get
			Return Me._MANAGEUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._MANAGEUSER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._MANAGEUSER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._MANAGEUSER.Entity = Nothing
					' The manager role has its own collection on the accessor,
					' CONTACT_MANAGEUSERID_FK, following the same detach-then-attach order as the
					' other parent setters.
					previousValue.CONTACT_MANAGEUSERID_FK.Remove(Me)
				End If
				Me._MANAGEUSER.Entity = value
				If (Not (value) Is Nothing) Then
					value.CONTACT_MANAGEUSERID_FK.Add(Me)
					Me._MANAGEUSERID = value.ACCESSORID
				Else
					' MANAGEUSERID cannot be empty, so clearing the manager falls back to the Guid
					' default.
					Me._MANAGEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("MANAGEUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_NOTE_CONTACTID_FK", Storage:="_TBL_CONTACT_NOTE", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_NOTE() As EntitySet(Of TBL_CONTACT_NOTE)
		Get
			Return Me._TBL_CONTACT_NOTE
		End Get
		Set
			Me._TBL_CONTACT_NOTE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_OPPORTUNITY_CONTACTID_FK", Storage:="_TBL_CONTACT_OPPORTUNITY", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_OPPORTUNITY() As EntitySet(Of TBL_CONTACT_OPPORTUNITY)
		Get
			Return Me._TBL_CONTACT_OPPORTUNITY
		End Get
		Set
			Me._TBL_CONTACT_OPPORTUNITY.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' IsUnique with IsForeignKey set to False makes this the parent side of a one-to-one link, so
	''' at most one TBL_CONTACT_SOURCE row carries this CONTACTID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_SOURCE_CONTACTID_FK", Storage:="_TBL_CONTACT_SOURCE", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_SOURCE() As TBL_CONTACT_SOURCE
		Get
			Return Me._TBL_CONTACT_SOURCE.Entity
		End Get
		Set
			Dim previousValue As TBL_CONTACT_SOURCE = Me._TBL_CONTACT_SOURCE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_CONTACT_SOURCE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_CONTACT_SOURCE.Entity = Nothing
					' No local key field changes in this setter. The source side is updated
					' through its own TBL_CONTACT property: set to Nothing on the old source here,
					' and to this contact on the new one below.
					previousValue.TBL_CONTACT = Nothing
				End If
				Me._TBL_CONTACT_SOURCE.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_CONTACT = Me
				End If
				Me.SendPropertyChanged("TBL_CONTACT_SOURCE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EMAIL_CONTACTID_FK", Storage:="_TBL_EMAIL", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_EMAIL() As EntitySet(Of TBL_EMAIL)
		Get
			Return Me._TBL_EMAIL
		End Get
		Set
			' Email rows enter and leave through attach_TBL_EMAIL and detach_TBL_EMAIL.
			Me._TBL_EMAIL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CONTACT_CONTACTID_FK", Storage:="_TBL_GROUP_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_GROUP_CONTACT() As EntitySet(Of TBL_GROUP_CONTACT)
		Get
			Return Me._TBL_GROUP_CONTACT
		End Get
		Set
			' Group memberships are replaced through Assign like every other child set, so each
			' membership passes through the attach and detach handlers.
			Me._TBL_GROUP_CONTACT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_CONTACTID_FK", Storage:="_TBL_PHONE", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PHONE() As EntitySet(Of TBL_PHONE)
		Get
			Return Me._TBL_PHONE
		End Get
		Set
			' Phone rows complete the list of CONTACTID-keyed child sets, each with cascading
			' deletes.
			Me._TBL_PHONE.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' This is raised with the shared unnamed args before any member of this contact changes,
	''' including when a child is attached or detached.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Reads the PropertyChangingEvent backing delegate first, so the event is not raised when
	''' nobody is listening. Being Overridable lets a subclass add work around each notification.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' The check before RaiseEvent also skips allocating a PropertyChangedEventArgs when there are
	''' no subscribers. This matters because every effective property write calls this method.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' _TBL_ADDRESS calls this when an address is added. The contact is reported as changing first,
	''' then the address's TBL_CONTACT is pointed here, completing the other end of the link.
	''' </summary>
	Private Sub attach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	''' <summary>
	''' Undoes the attach by clearing the address's back-reference when the address leaves the set.
	''' </summary>
	Private Sub detach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	''' <summary>
	''' Each attach and detach pair from here to the end follows the address pattern for its own
	''' child table.
	''' </summary>
	Private Sub attach_TBL_AL_LINK(ByVal entity As TBL_AL_LINK)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_AL_LINK(ByVal entity As TBL_AL_LINK)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_CONTACT(ByVal entity As TBL_COMPANY_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_CONTACT(ByVal entity As TBL_COMPANY_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_ACL(ByVal entity As TBL_CONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_ACL(ByVal entity As TBL_CONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_ACTIVITY(ByVal entity As TBL_CONTACT_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_ACTIVITY(ByVal entity As TBL_CONTACT_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	''' <summary>
	''' History entries are reparented the same way, so moving one to another contact passes through
	''' this pair.
	''' </summary>
	Private Sub attach_TBL_CONTACT_HISTORY(ByVal entity As TBL_CONTACT_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_HISTORY(ByVal entity As TBL_CONTACT_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_NOTE(ByVal entity As TBL_CONTACT_NOTE)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_NOTE(ByVal entity As TBL_CONTACT_NOTE)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_OPPORTUNITY(ByVal entity As TBL_CONTACT_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_OPPORTUNITY(ByVal entity As TBL_CONTACT_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	''' <summary>
	''' Adding an email to TBL_EMAIL lands here and sets the email's TBL_CONTACT to this contact.
	''' </summary>
	Private Sub attach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	Private Sub attach_TBL_GROUP_CONTACT(ByVal entity As TBL_GROUP_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_GROUP_CONTACT(ByVal entity As TBL_GROUP_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Nothing
	End Sub
	
	''' <summary>
	''' Phones are the last child set wired in the constructor, and this pair handles them
	''' identically.
	''' </summary>
	Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		entity.TBL_CONTACT = Me
	End Sub
	
	Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		' Clearing the back-reference is the final step when a phone leaves this contact's set.
		entity.TBL_CONTACT = Nothing
	End Sub
End Class
