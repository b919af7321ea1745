Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_COMPANY")>  _
Public Class TBL_COMPANY
	Inherits Object
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COMPANYID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _CATEGORY As String
	
	Private _REFERREDBY As String
	
	Private _TICKERSYMBOL As String
	
	Private _NUMEMPLOYEES As System.Nullable(Of Integer)
	
	Private _INDUSTRY As String
	
	Private _SICCODE As String
	
	Private _REVENUE As System.Nullable(Of Decimal)
	
	Private _TERRITORY As String
	
	Private _REGION As String
	
	Private _DIVISION As String
	
	Private _WEBADDRESS As String
	
	Private _HIERLEVEL As System.Nullable(Of Integer)
	
	Private _HIERPATH As String
	
	Private _HASSUBCOMPANY As Boolean
	
	Private _CONTACTQUERYTEXT As String
	
	Private _OPPQUERYTEXT As String
	
	Private _QUERYVERSIONID As System.Guid
	
	Private _PARENTCOMPANYID As System.Nullable(Of System.Guid)
	
	Private _MANAGEUSERID As System.Guid
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _CUST_CustomerID_075514500 As String
	
	Private _ISPRIVATE As Boolean
	
	Private _IMPORTDATE As System.Nullable(Of Date)
	
	Private _TBL_ADDRESS As EntitySet(Of TBL_ADDRESS)

	Private _TBL_COMPANY_ACL As EntitySet(Of TBL_COMPANY_ACL)
	
	Private _TBL_COMPANY_ACTIVITY As EntitySet(Of TBL_COMPANY_ACTIVITY)
	
	Private _TBL_COMPANY_CONTACT As EntitySet(Of TBL_COMPANY_CONTACT)
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_COMPANY_HISTORY As EntitySet(Of TBL_COMPANY_HISTORY)
	
	Private _MANAGEUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_COMPANY_NOTE As EntitySet(Of TBL_COMPANY_NOTE)
	
	Private _TBL_COMPANY_OPPORTUNITY As EntitySet(Of TBL_COMPANY_OPPORTUNITY)
	
	Private _PARENTCOMPANY As EntityRef(Of TBL_COMPANY)
	
	Private _COMPANY As EntitySet(Of TBL_COMPANY)
	
	Private _TBL_COMPANYQUERY As EntitySet(Of TBL_COMPANYQUERY)
	
	Private _TBL_CONTACT As EntitySet(Of TBL_CONTACT)
	
	Private _TBL_EMAIL As EntitySet(Of TBL_EMAIL)
	
	Private _TBL_PHONE As EntitySet(Of TBL_PHONE)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ADDRESS = New EntitySet(Of TBL_ADDRESS)(AddressOf Me.attach_TBL_ADDRESS, AddressOf Me.detach_TBL_ADDRESS)
		Me._TBL_COMPANY_ACL = New EntitySet(Of TBL_COMPANY_ACL)(AddressOf Me.attach_TBL_COMPANY_ACL, AddressOf Me.detach_TBL_COMPANY_ACL)
		Me._TBL_COMPANY_ACTIVITY = New EntitySet(Of TBL_COMPANY_ACTIVITY)(AddressOf Me.attach_TBL_COMPANY_ACTIVITY, AddressOf Me.detach_TBL_COMPANY_ACTIVITY)
		Me._TBL_COMPANY_CONTACT = New EntitySet(Of TBL_COMPANY_CONTACT)(AddressOf Me.attach_TBL_COMPANY_CONTACT, AddressOf Me.detach_TBL_COMPANY_CONTACT)
		Me._TBL_ACCESSOR = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
		Me._EDITUSER = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
		Me._TBL_COMPANY_HISTORY = New EntitySet(Of TBL_COMPANY_HISTORY)(AddressOf Me.attach_TBL_COMPANY_HISTORY, AddressOf Me.detach_TBL_COMPANY_HISTORY)
		Me._MANAGEUSER = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
		Me._TBL_COMPANY_NOTE = New EntitySet(Of TBL_COMPANY_NOTE)(AddressOf Me.attach_TBL_COMPANY_NOTE, AddressOf Me.detach_TBL_COMPANY_NOTE)
		Me._TBL_COMPANY_OPPORTUNITY = New EntitySet(Of TBL_COMPANY_OPPORTUNITY)(AddressOf Me.attach_TBL_COMPANY_OPPORTUNITY, AddressOf Me.detach_TBL_COMPANY_OPPORTUNITY)
		Me._PARENTCOMPANY = CType(Nothing,EntityRef(Of TBL_COMPANY))
		Me._COMPANY = New EntitySet(Of TBL_COMPANY)(AddressOf Me.attach_COMPANY, AddressOf Me.detach_COMPANY)
		Me._TBL_COMPANYQUERY = New EntitySet(Of TBL_COMPANYQUERY)(AddressOf Me.attach_TBL_COMPANYQUERY, AddressOf Me.detach_TBL_COMPANYQUERY)
		Me._TBL_CONTACT = New EntitySet(Of TBL_CONTACT)(AddressOf Me.attach_TBL_CONTACT, AddressOf Me.detach_TBL_CONTACT)
		Me._TBL_EMAIL = New EntitySet(Of TBL_EMAIL)(AddressOf Me.attach_TBL_EMAIL, AddressOf Me.detach_TBL_EMAIL)
		Me._TBL_PHONE = New EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID() As System.Guid
		Get
			Return Me._COMPANYID
		End Get
		Set
			If ((Me._COMPANYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._COMPANYID = value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TICKERSYMBOL", DbType:="NVarChar(12)")>  _
	Public Property TICKERSYMBOL() As String
		Get
			Return Me._TICKERSYMBOL
		End Get
		Set
			If (String.Equals(Me._TICKERSYMBOL, value) = false) Then
				Me.SendPropertyChanging
				Me._TICKERSYMBOL = value
				Me.SendPropertyChanged("TICKERSYMBOL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMEMPLOYEES", DbType:="Int")>  _
	Public Property NUMEMPLOYEES() As System.Nullable(Of Integer)
		Get
			Return Me._NUMEMPLOYEES
		End Get
		Set
			If (Me._NUMEMPLOYEES.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._NUMEMPLOYEES = value
				Me.SendPropertyChanged("NUMEMPLOYEES")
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
				Me.SendPropertyChanging
				Me._INDUSTRY = value
				Me.SendPropertyChanged("INDUSTRY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SICCODE", DbType:="NVarChar(8)")>  _
	Public Property SICCODE() As String
		Get
			Return Me._SICCODE
		End Get
		Set
			If (String.Equals(Me._SICCODE, value) = false) Then
				Me.SendPropertyChanging
				Me._SICCODE = value
				Me.SendPropertyChanged("SICCODE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REVENUE", DbType:="Decimal(18,2)")>  _
	Public Property REVENUE() As System.Nullable(Of Decimal)
		Get
			Return Me._REVENUE
		End Get
		Set
			If (Me._REVENUE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._REVENUE = value
				Me.SendPropertyChanged("REVENUE")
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
				Me.SendPropertyChanging
				Me._TERRITORY = value
				Me.SendPropertyChanged("TERRITORY")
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
				Me.SendPropertyChanging
				Me._REGION = value
				Me.SendPropertyChanged("REGION")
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
				Me.SendPropertyChanging
				Me._DIVISION = value
				Me.SendPropertyChanged("DIVISION")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEBADDRESS", DbType:="NVarChar(128)")>  _
	Public Property WEBADDRESS() As String
		Get
			Return Me._WEBADDRESS
		End Get
		Set
			If (String.Equals(Me._WEBADDRESS, value) = false) Then
				Me.SendPropertyChanging
				Me._WEBADDRESS = value
				Me.SendPropertyChanged("WEBADDRESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERLEVEL", DbType:="Int")>  _
	Public Property HIERLEVEL() As System.Nullable(Of Integer)
		Get
			Return Me._HIERLEVEL
		End Get
		Set
			If (Me._HIERLEVEL.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._HIERLEVEL = value
				Me.SendPropertyChanged("HIERLEVEL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERPATH", DbType:="VarChar(556)")>  _
	Public Property HIERPATH() As String
		Get
			Return Me._HIERPATH
		End Get
		Set
			If (String.Equals(Me._HIERPATH, value) = false) Then
				Me.SendPropertyChanging
				Me._HIERPATH = value
				Me.SendPropertyChanged("HIERPATH")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HASSUBCOMPANY", DbType:="Bit NOT NULL")>  _
	Public Property HASSUBCOMPANY() As Boolean
		Get
			Return Me._HASSUBCOMPANY
		End Get
		Set
			If ((Me._HASSUBCOMPANY = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._HASSUBCOMPANY = value
				Me.SendPropertyChanged("HASSUBCOMPANY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CONTACTQUERYTEXT() As String
		Get
			Return Me._CONTACTQUERYTEXT
		End Get
		Set
			If (String.Equals(Me._CONTACTQUERYTEXT, value) = false) Then
				Me.SendPropertyChanging
				Me._CONTACTQUERYTEXT = value
				Me.SendPropertyChanged("CONTACTQUERYTEXT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OPPQUERYTEXT() As String
		Get
			Return Me._OPPQUERYTEXT
		End Get
		Set
			If (String.Equals(Me._OPPQUERYTEXT, value) = false) Then
				Me.SendPropertyChanging
				Me._OPPQUERYTEXT = value
				Me.SendPropertyChanged("OPPQUERYTEXT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property QUERYVERSIONID() As System.Guid
		Get
			Return Me._QUERYVERSIONID
		End Get
		Set
			If ((Me._QUERYVERSIONID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._QUERYVERSIONID = value
				Me.SendPropertyChanged("QUERYVERSIONID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTCOMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property PARENTCOMPANYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._PARENTCOMPANYID
		End Get
		Set
			If (Me._PARENTCOMPANYID.Equals(value) = false) Then
				If Me._PARENTCOMPANY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._PARENTCOMPANYID = value
				Me.SendPropertyChanged("PARENTCOMPANYID")
			End If
		End Set
	End Property
	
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
			If ((Me._CREATEDATE = value)  _
						= false) Then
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_CustomerID_075514500", DbType:="NVarChar(8)")>  _
	Public Property CUST_CustomerID_075514500() As String
		Get
			Return Me._CUST_CustomerID_075514500
		End Get
		Set
			If (String.Equals(Me._CUST_CustomerID_075514500, value) = false) Then
				Me.SendPropertyChanging
				Me._CUST_CustomerID_075514500 = value
				Me.SendPropertyChanged("CUST_CustomerID_075514500")
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_COMPANYID_FK", Storage:="_TBL_ADDRESS", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ADDRESS() As EntitySet(Of TBL_ADDRESS)
		Get
			Return Me._TBL_ADDRESS
		End Get
		Set
			Me._TBL_ADDRESS.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACL_COMPANYID_FK", Storage:="_TBL_COMPANY_ACL", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_ACL() As EntitySet(Of TBL_COMPANY_ACL)
		Get
			Return Me._TBL_COMPANY_ACL
		End Get
		Set
			Me._TBL_COMPANY_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACTIVITY_COMPANYID_FK", Storage:="_TBL_COMPANY_ACTIVITY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_ACTIVITY() As EntitySet(Of TBL_COMPANY_ACTIVITY)
		Get
			Return Me._TBL_COMPANY_ACTIVITY
		End Get
		Set
			Me._TBL_COMPANY_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CONTACT_COMPANYID_FK", Storage:="_TBL_COMPANY_CONTACT", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_CONTACT() As EntitySet(Of TBL_COMPANY_CONTACT)
		Get
			Return Me._TBL_COMPANY_CONTACT
		End Get
		Set
			Me._TBL_COMPANY_CONTACT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_COMPANY.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_COMPANY.Add(Me)
					Me._CREATEUSERID = value.ACCESSORID
				Else
					Me._CREATEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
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
					previousValue.COMPANY_EDITUSERID_FK.Remove(Me)
				End If
				Me._EDITUSER.Entity = value
				If (Not (value) Is Nothing) Then
					value.COMPANY_EDITUSERID_FK.Add(Me)
					Me._EDITUSERID = value.ACCESSORID
				Else
					Me._EDITUSERID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("EDITUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_HISTORY_COMPANYID_FK", Storage:="_TBL_COMPANY_HISTORY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_HISTORY() As EntitySet(Of TBL_COMPANY_HISTORY)
		Get
			Return Me._TBL_COMPANY_HISTORY
		End Get
		Set
			Me._TBL_COMPANY_HISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_MANAGEUSERID_FK", Storage:="_MANAGEUSER", ThisKey:="MANAGEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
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
					previousValue.COMPANY_MANAGEUSERID_FK.Remove(Me)
				End If
				Me._MANAGEUSER.Entity = value
				If (Not (value) Is Nothing) Then
					value.COMPANY_MANAGEUSERID_FK.Add(Me)
					Me._MANAGEUSERID = value.ACCESSORID
				Else
					Me._MANAGEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("MANAGEUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_NOTE_COMPANYID_FK", Storage:="_TBL_COMPANY_NOTE", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_NOTE() As EntitySet(Of TBL_COMPANY_NOTE)
		Get
			Return Me._TBL_COMPANY_NOTE
		End Get
		Set
			Me._TBL_COMPANY_NOTE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_OPPORTUNITY_COMPANYID_FK", Storage:="_TBL_COMPANY_OPPORTUNITY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_OPPORTUNITY() As EntitySet(Of TBL_COMPANY_OPPORTUNITY)
		Get
			Return Me._TBL_COMPANY_OPPORTUNITY
		End Get
		Set
			Me._TBL_COMPANY_OPPORTUNITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_PARENTCOMPANYID_FK", Storage:="_PARENTCOMPANY", ThisKey:="PARENTCOMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true)>  _
	Public Property PARENTCOMPANY() As TBL_COMPANY
		Get
			Return Me._PARENTCOMPANY.Entity
		End Get
		Set
			Dim previousValue As TBL_COMPANY = Me._PARENTCOMPANY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._PARENTCOMPANY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._PARENTCOMPANY.Entity = Nothing
					previousValue.COMPANY.Remove(Me)
				End If
				Me._PARENTCOMPANY.Entity = value
				If (Not (value) Is Nothing) Then
					value.COMPANY.Add(Me)
					Me._PARENTCOMPANYID = value.COMPANYID
				Else
					Me._PARENTCOMPANYID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("PARENTCOMPANY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_PARENTCOMPANYID_FK", Storage:="_COMPANY", ThisKey:="COMPANYID", OtherKey:="PARENTCOMPANYID", DeleteRule:="NO ACTION")>  _
	Public Property COMPANY() As EntitySet(Of TBL_COMPANY)
		Get
			Return Me._COMPANY
		End Get
		Set
			Me._COMPANY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_COMPANYID_FK", Storage:="_TBL_COMPANYQUERY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANYQUERY() As EntitySet(Of TBL_COMPANYQUERY)
		Get
			Return Me._TBL_COMPANYQUERY
		End Get
		Set
			Me._TBL_COMPANYQUERY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_COMPANYID_FK", Storage:="_TBL_CONTACT", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="SET NULL")>  _
	Public Property TBL_CONTACT() As EntitySet(Of TBL_CONTACT)
		Get
			Return Me._TBL_CONTACT
		End Get
		Set
			Me._TBL_CONTACT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EMAIL_COMPANYID_FK", Storage:="_TBL_EMAIL", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_EMAIL() As EntitySet(Of TBL_EMAIL)
		Get
			Return Me._TBL_EMAIL
		End Get
		Set
			Me._TBL_EMAIL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_COMPANYID_FK", Storage:="_TBL_PHONE", ThisKey:="COMPANYID", OtherKey:="COMPANYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PHONE() As EntitySet(Of TBL_PHONE)
		Get
			Return Me._TBL_PHONE
		End Get
		Set
			Me._TBL_PHONE.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
			
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
			
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub

	Private Sub detach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_ACL(ByVal entity As TBL_COMPANY_ACL)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_ACL(ByVal entity As TBL_COMPANY_ACL)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_ACTIVITY(ByVal entity As TBL_COMPANY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_ACTIVITY(ByVal entity As TBL_COMPANY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_CONTACT(ByVal entity As TBL_COMPANY_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_CONTACT(ByVal entity As TBL_COMPANY_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_HISTORY(ByVal entity As TBL_COMPANY_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_HISTORY(ByVal entity As TBL_COMPANY_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_NOTE(ByVal entity As TBL_COMPANY_NOTE)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_NOTE(ByVal entity As TBL_COMPANY_NOTE)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_OPPORTUNITY(ByVal entity As TBL_COMPANY_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_OPPORTUNITY(ByVal entity As TBL_COMPANY_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_COMPANY(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.PARENTCOMPANY = Me
	End Sub
	
	Private Sub detach_COMPANY(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.PARENTCOMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
	Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Me
	End Sub
	
	Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		entity.TBL_COMPANY = Nothing
	End Sub
	
End Class
