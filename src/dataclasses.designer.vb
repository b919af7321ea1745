Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PICKLISTITEM")>  _
Partial Public Class TBL_PICKLISTITEM
	Implements System.ComponentModel.INotifyPropertyChanging
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _PICKLISTITEMID As System.Guid
	
	Private _PICKLISTID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _ISCUSTOM As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _TBL_ADDRESS As System.Data.Linq.EntitySet(Of TBL_ADDRESS)
	
	Private _TBL_EMAIL As System.Data.Linq.EntitySet(Of TBL_EMAIL)
	
	Private _TBL_PHONE As System.Data.Linq.EntitySet(Of TBL_PHONE)
	
	Private _TBL_PICKLIST As System.Data.Linq.EntityRef(Of TBL_PICKLIST)
	
	Private _TBL_VIRTUALRECORDTYPE As System.Data.Linq.EntitySet(Of TBL_VIRTUALRECORDTYPE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnPICKLISTITEMIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnPICKLISTITEMIDChanged()
	End Sub
	Partial Private Sub OnPICKLISTIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnPICKLISTIDChanged()
	End Sub
	Partial Private Sub OnNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnNAMEChanged()
	End Sub
	Partial Private Sub OnDESCRIPTIONChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnDESCRIPTIONChanged()
	End Sub
	Partial Private Sub OnISCUSTOMChanging(ByVal value As Boolean)
	End Sub
	Partial Private Sub OnISCUSTOMChanged()
	End Sub
	Partial Private Sub OnCREATEUSERIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnCREATEUSERIDChanged()
	End Sub
	Partial Private Sub OnCREATEDATEChanging(ByVal value As Date)
	End Sub
	Partial Private Sub OnCREATEDATEChanged()
	End Sub
	Partial Private Sub OnEDITUSERIDChanging(ByVal value As System.Nullable(Of System.Guid))
	End Sub
	Partial Private Sub OnEDITUSERIDChanged()
	End Sub
	Partial Private Sub OnEDITDATEChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnEDITDATEChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_ADDRESS = New System.Data.Linq.EntitySet(Of TBL_ADDRESS)(AddressOf Me.attach_TBL_ADDRESS, AddressOf Me.detach_TBL_ADDRESS)
		Me._TBL_EMAIL = New System.Data.Linq.EntitySet(Of TBL_EMAIL)(AddressOf Me.attach_TBL_EMAIL, AddressOf Me.detach_TBL_EMAIL)
		Me._TBL_PHONE = New System.Data.Linq.EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
		Me._TBL_PICKLIST = New System.Data.Linq.EntityRef(Of TBL_PICKLIST)()
		Me._TBL_VIRTUALRECORDTYPE = New System.Data.Linq.EntitySet(Of TBL_VIRTUALRECORDTYPE)(AddressOf Me.attach_TBL_VIRTUALRECORDTYPE, AddressOf Me.detach_TBL_VIRTUALRECORDTYPE)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTITEMID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PICKLISTITEMID() As System.Guid
		Get
			Return Me._PICKLISTITEMID
		End Get
		Set
			If ((Me._PICKLISTITEMID = value)  _
						= false) Then
				Me.OnPICKLISTITEMIDChanging(value)
				Me.SendPropertyChanging
				Me._PICKLISTITEMID = value
				Me.SendPropertyChanged("PICKLISTITEMID")
				Me.OnPICKLISTITEMIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				If Me._TBL_PICKLIST.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnPICKLISTIDChanging(value)
				Me.SendPropertyChanging
				Me._PICKLISTID = value
				Me.SendPropertyChanged("PICKLISTID")
				Me.OnPICKLISTIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(442) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.OnNAMEChanging(value)
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
				Me.OnNAMEChanged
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
				Me.OnDESCRIPTIONChanging(value)
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
				Me.OnDESCRIPTIONChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me.OnISCUSTOMChanging(value)
				Me.SendPropertyChanging
				Me._ISCUSTOM = value
				Me.SendPropertyChanged("ISCUSTOM")
				Me.OnISCUSTOMChanged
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
				Me.OnCREATEUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
				Me.OnCREATEUSERIDChanged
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
				Me.OnCREATEDATEChanging(value)
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
				Me.OnCREATEDATEChanged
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
				Me.OnEDITUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
				Me.OnEDITUSERIDChanged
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
				Me.OnEDITDATEChanging(value)
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
				Me.OnEDITDATEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_TYPEID_FK", Storage:="_TBL_ADDRESS", ThisKey:="PICKLISTITEMID", OtherKey:="TYPEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ADDRESS() As System.Data.Linq.EntitySet(Of TBL_ADDRESS)
		Get
			Return Me._TBL_ADDRESS
		End Get
		Set
			Me._TBL_ADDRESS.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EMAIL_TYPEID_FK", Storage:="_TBL_EMAIL", ThisKey:="PICKLISTITEMID", OtherKey:="TYPEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_EMAIL() As System.Data.Linq.EntitySet(Of TBL_EMAIL)
		Get
			Return Me._TBL_EMAIL
		End Get
		Set
			Me._TBL_EMAIL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_TYPEID_FK", Storage:="_TBL_PHONE", ThisKey:="PICKLISTITEMID", OtherKey:="TYPEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PHONE() As System.Data.Linq.EntitySet(Of TBL_PHONE)
		Get
			Return Me._TBL_PHONE
		End Get
		Set
			Me._TBL_PHONE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLISTITEM_PICKLISTID_FK", Storage:="_TBL_PICKLIST", ThisKey:="PICKLISTID", OtherKey:="PICKLISTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_PICKLIST() As TBL_PICKLIST
		Get
			Return Me._TBL_PICKLIST.Entity
		End Get
		Set
			Dim previousValue As TBL_PICKLIST = Me._TBL_PICKLIST.Entity
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_PICKLIST.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_PICKLIST.Entity = Nothing
					previousValue.TBL_PICKLISTITEM.Remove(Me)
				End If
				Me._TBL_PICKLIST.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_PICKLISTITEM.Add(Me)
					Me._PICKLISTID = value.PICKLISTID
				Else
					Me._PICKLISTID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_PICKLIST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VIRTUALRECORDTYPE_TYPEID_FK", Storage:="_TBL_VIRTUALRECORDTYPE", ThisKey:="PICKLISTITEMID", OtherKey:="TYPEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_VIRTUALRECORDTYPE() As System.Data.Linq.EntitySet(Of TBL_VIRTUALRECORDTYPE)
		Get
			Return Me._TBL_VIRTUALRECORDTYPE
		End Get
		Set
			Me._TBL_VIRTUALRECORDTYPE.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Me
	End Sub
	
	Private Sub detach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Nothing
	End Sub
	
	Private Sub attach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Me
	End Sub
	
	Private Sub detach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Nothing
	End Sub
	
	Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Me
	End Sub
	
	Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Nothing
	End Sub
	
	Private Sub attach_TBL_VIRTUALRECORDTYPE(ByVal entity As TBL_VIRTUALRECORDTYPE)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Me
	End Sub
	
	Private Sub detach_TBL_VIRTUALRECORDTYPE(ByVal entity As TBL_VIRTUALRECORDTYPE)
		Me.SendPropertyChanging
		entity.TBL_PICKLISTITEM = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PREFERENCE")>  _
Partial Public Class TBL_PREFERENCE
	Implements System.ComponentModel.INotifyPropertyChanging
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _PREFERENCEID As System.Guid
	
	Private _NAME As String
	
	Private _ISSERIALIZED As Boolean
	
	Private _OBJECTBINARYVALUE As System.Data.Linq.Binary
	
	Private _OBJECTSTRINGVALUE As String
	
	Private _TBL_ACCESSOR_PREFERENCE As System.Data.Linq.EntitySet(Of TBL_ACCESSOR_PREFERENCE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnPREFERENCEIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnPREFERENCEIDChanged()
	End Sub
	Partial Private Sub OnNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnNAMEChanged()
	End Sub
	Partial Private Sub OnISSERIALIZEDChanging(ByVal value As Boolean)
	End Sub
	Partial Private Sub OnISSERIALIZEDChanged()
	End Sub
	Partial Private Sub OnOBJECTBINARYVALUEChanging(ByVal value As System.Data.Linq.Binary)
	End Sub
	Partial Private Sub OnOBJECTBINARYVALUEChanged()
	End Sub
	Partial Private Sub OnOBJECTSTRINGVALUEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnOBJECTSTRINGVALUEChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR_PREFERENCE = New System.Data.Linq.EntitySet(Of TBL_ACCESSOR_PREFERENCE)(AddressOf Me.attach_TBL_ACCESSOR_PREFERENCE, AddressOf Me.detach_TBL_ACCESSOR_PREFERENCE)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREFERENCEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PREFERENCEID() As System.Guid
		Get
			Return Me._PREFERENCEID
		End Get
		Set
			If ((Me._PREFERENCEID = value)  _
						= false) Then
				Me.OnPREFERENCEIDChanging(value)
				Me.SendPropertyChanging
				Me._PREFERENCEID = value
				Me.SendPropertyChanged("PREFERENCEID")
				Me.OnPREFERENCEIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="VarChar(256) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.OnNAMEChanging(value)
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
				Me.OnNAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSERIALIZED", DbType:="Bit NOT NULL")>  _
	Public Property ISSERIALIZED() As Boolean
		Get
			Return Me._ISSERIALIZED
		End Get
		Set
			If ((Me._ISSERIALIZED = value)  _
						= false) Then
				Me.OnISSERIALIZEDChanging(value)
				Me.SendPropertyChanging
				Me._ISSERIALIZED = value
				Me.SendPropertyChanged("ISSERIALIZED")
				Me.OnISSERIALIZEDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTBINARYVALUE", DbType:="VarBinary(MAX)", CanBeNull:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBJECTBINARYVALUE() As System.Data.Linq.Binary
		Get
			Return Me._OBJECTBINARYVALUE
		End Get
		Set
			If (Object.Equals(Me._OBJECTBINARYVALUE, value) = false) Then
				Me.OnOBJECTBINARYVALUEChanging(value)
				Me.SendPropertyChanging
				Me._OBJECTBINARYVALUE = value
				Me.SendPropertyChanged("OBJECTBINARYVALUE")
				Me.OnOBJECTBINARYVALUEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTSTRINGVALUE", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBJECTSTRINGVALUE() As String
		Get
			Return Me._OBJECTSTRINGVALUE
		End Get
		Set
			If (String.Equals(Me._OBJECTSTRINGVALUE, value) = false) Then
				Me.OnOBJECTSTRINGVALUEChanging(value)
				Me.SendPropertyChanging
				Me._OBJECTSTRINGVALUE = value
				Me.SendPropertyChanged("OBJECTSTRINGVALUE")
				Me.OnOBJECTSTRINGVALUEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_PREFERENCE_PREFERENCEID_FK", Storage:="_TBL_ACCESSOR_PREFERENCE", ThisKey:="PREFERENCEID", OtherKey:="PREFERENCEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACCESSOR_PREFERENCE() As System.Data.Linq.EntitySet(Of TBL_ACCESSOR_PREFERENCE)
		Get
			Return Me._TBL_ACCESSOR_PREFERENCE
		End Get
		Set
			Me._TBL_ACCESSOR_PREFERENCE.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_PREFERENCE(ByVal entity As TBL_ACCESSOR_PREFERENCE)
		Me.SendPropertyChanging
		entity.TBL_PREFERENCE = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_PREFERENCE(ByVal entity As TBL_ACCESSOR_PREFERENCE)
		Me.SendPropertyChanging
		entity.TBL_PREFERENCE = Nothing
	End Sub
End Class
