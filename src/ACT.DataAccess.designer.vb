Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSCOLUMN_ACL")> _
Public Class TBL_SYSCOLUMN_ACL
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COLUMNID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _ACCESSLEVEL As Byte
	
	Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
   Public Sub New()
       MyBase.New
       Me._TBL_SYSCOLUMN = New EntityRef(Of TBL_SYSCOLUMN)
       Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)
   End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._COLUMNID = value
				Me.SendPropertyChanged("COLUMNID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSLEVEL", DbType:="TinyInt NOT NULL")>  _
	Public Property ACCESSLEVEL() As Byte
		Get
			Return Me._ACCESSLEVEL
		End Get
		Set
			If ((Me._ACCESSLEVEL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACCESSLEVEL = value
				Me.SendPropertyChanged("ACCESSLEVEL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COLUMN_ACCESSOR_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
		Get
			Return Me._TBL_SYSCOLUMN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._TBL_SYSCOLUMN.Entity = Nothing
					previousValue.TBL_SYSCOLUMN_ACL.Remove(Me)
				End If
				Me._TBL_SYSCOLUMN.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.TBL_SYSCOLUMN_ACL.Add(Me)
					Me._COLUMNID = value.COLUMNID
				Else
					Me._COLUMNID = CType(Nothing,Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSCOLUMN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_SYSCOLUMN_ACL.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.TBL_SYSCOLUMN_ACL.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSCONSTANT")> _
Public Class TBL_SYSCONSTANT
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _CONSTANTNAME As String
	
	Private _CONSTANTVALUE As System.Guid
	
   Public Sub New()
       MyBase.New
   End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONSTANTNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property CONSTANTNAME() As String
		Get
			Return Me._CONSTANTNAME
		End Get
		Set
			If (String.Equals(Me._CONSTANTNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._CONSTANTNAME = value
				Me.SendPropertyChanged("CONSTANTNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONSTANTVALUE", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONSTANTVALUE() As System.Guid
		Get
			Return Me._CONSTANTVALUE
		End Get
		Set
			If ((Me._CONSTANTVALUE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONSTANTVALUE = value
				Me.SendPropertyChanged("CONSTANTVALUE")
			End If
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSDATATYPE")> _
Public Class TBL_SYSDATATYPE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _DATATYPEID As Byte
	
	Private _DOMAINID As Byte
	
	Private _PHYDATATYPE As String
	
	Private _ACTDATATYPE As String
	
	Private _APPDATATYPE As String
	
	Private _ISNULLABLE As Boolean
	
	Private _STORAGEBYTES As System.Nullable(Of Short)
	
	Private _LENGTHMAX As System.Nullable(Of Short)
	
	Private _LENGTHDEFAULT As System.Nullable(Of Short)
	
	Private _ISLENGTHFIXED As Boolean
	
	Private _DECIMALPRECISION As System.Nullable(Of Byte)
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _CTL_OLEDBVIEW_DERIVEDCOLUMN As EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)
	
	Private _TBL_PICKLIST As EntitySet(Of TBL_PICKLIST)
	
	Private _TBL_SYSCOLUMN As EntitySet(Of TBL_SYSCOLUMN)
	
	Private _TBL_SYSDOMAIN As EntityRef(Of TBL_SYSDOMAIN)
	
   Public Sub New()
       MyBase.New
       Me._CTL_OLEDBVIEW_DERIVEDCOLUMN = New EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)(AddressOf Me.attach_CTL_OLEDBVIEW_DERIVEDCOLUMN, AddressOf Me.detach_CTL_OLEDBVIEW_DERIVEDCOLUMN)
       Me._TBL_PICKLIST = New EntitySet(Of TBL_PICKLIST)(AddressOf Me.attach_TBL_PICKLIST, AddressOf Me.detach_TBL_PICKLIST)
       Me._TBL_SYSCOLUMN = New EntitySet(Of TBL_SYSCOLUMN)(AddressOf Me.attach_TBL_SYSCOLUMN, AddressOf Me.detach_TBL_SYSCOLUMN)
       Me._TBL_SYSDOMAIN = New EntityRef(Of TBL_SYSDOMAIN)
   End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATATYPEID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property DATATYPEID() As Byte
		Get
			Return Me._DATATYPEID
		End Get
		Set
			If ((Me._DATATYPEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DATATYPEID = value
				Me.SendPropertyChanged("DATATYPEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property DOMAINID() As Byte
		Get
			Return Me._DOMAINID
		End Get
		Set
			If ((Me._DOMAINID = value)  _
						= false) Then
				If Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._DOMAINID = value
				Me.SendPropertyChanged("DOMAINID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHYDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property PHYDATATYPE() As String
		Get
			Return Me._PHYDATATYPE
		End Get
		Set
			If (String.Equals(Me._PHYDATATYPE, value) = false) Then
				Me.SendPropertyChanging
				Me._PHYDATATYPE = value
				Me.SendPropertyChanged("PHYDATATYPE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTDATATYPE() As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set
			If (String.Equals(Me._ACTDATATYPE, value) = false) Then
				Me.SendPropertyChanging
				Me._ACTDATATYPE = value
				Me.SendPropertyChanged("ACTDATATYPE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPDATATYPE", DbType:="NVarChar(255) NOT NULL", CanBeNull:=false)>  _
	Public Property APPDATATYPE() As String
		Get
			Return Me._APPDATATYPE
		End Get
		Set
			If (String.Equals(Me._APPDATATYPE, value) = false) Then
				Me.SendPropertyChanging
				Me._APPDATATYPE = value
				Me.SendPropertyChanged("APPDATATYPE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISNULLABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISNULLABLE() As Boolean
		Get
			Return Me._ISNULLABLE
		End Get
		Set
			If ((Me._ISNULLABLE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISNULLABLE = value
				Me.SendPropertyChanged("ISNULLABLE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STORAGEBYTES", DbType:="SmallInt")>  _
	Public Property STORAGEBYTES() As System.Nullable(Of Short)
		Get
			Return Me._STORAGEBYTES
		End Get
		Set
			If (Me._STORAGEBYTES.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._STORAGEBYTES = value
				Me.SendPropertyChanged("STORAGEBYTES")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTHMAX", DbType:="SmallInt")>  _
	Public Property LENGTHMAX() As System.Nullable(Of Short)
		Get
			Return Me._LENGTHMAX
		End Get
		Set
			If (Me._LENGTHMAX.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LENGTHMAX = value
				Me.SendPropertyChanged("LENGTHMAX")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTHDEFAULT", DbType:="SmallInt")>  _
	Public Property LENGTHDEFAULT() As System.Nullable(Of Short)
		Get
			Return Me._LENGTHDEFAULT
		End Get
		Set
			If (Me._LENGTHDEFAULT.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LENGTHDEFAULT = value
				Me.SendPropertyChanged("LENGTHDEFAULT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISLENGTHFIXED", DbType:="Bit NOT NULL")>  _
	Public Property ISLENGTHFIXED() As Boolean
		Get
			Return Me._ISLENGTHFIXED
		End Get
		Set
			If ((Me._ISLENGTHFIXED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISLENGTHFIXED = value
				Me.SendPropertyChanged("ISLENGTHFIXED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DECIMALPRECISION", DbType:="TinyInt")>  _
	Public Property DECIMALPRECISION() As System.Nullable(Of Byte)
		Get
			Return Me._DECIMALPRECISION
		End Get
		Set
			If (Me._DECIMALPRECISION.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DECIMALPRECISION = value
				Me.SendPropertyChanged("DECIMALPRECISION")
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_DERIVEDCOLUMN_DATATYPEID_FK", Storage:="_CTL_OLEDBVIEW_DERIVEDCOLUMN", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", DeleteRule:="NO ACTION")>  _
	Public Property CTL_OLEDBVIEW_DERIVEDCOLUMN() As EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Get
			Return Me._CTL_OLEDBVIEW_DERIVEDCOLUMN
		End Get
		Set
			Me._CTL_OLEDBVIEW_DERIVEDCOLUMN.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_DATATYPEID_FK", Storage:="_TBL_PICKLIST", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_PICKLIST() As EntitySet(Of TBL_PICKLIST)
		Get
			Return Me._TBL_PICKLIST
		End Get
		Set
			Me._TBL_PICKLIST.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_DATATYPEID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYSCOLUMN() As EntitySet(Of TBL_SYSCOLUMN)
		Get
			Return Me._TBL_SYSCOLUMN
		End Get
		Set
			Me._TBL_SYSCOLUMN.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSDATATYPE_DOMAINID_FK", Storage:="_TBL_SYSDOMAIN", ThisKey:="DOMAINID", OtherKey:="DOMAINID", IsForeignKey:=true)>  _
	Public Property TBL_SYSDOMAIN() As TBL_SYSDOMAIN
		Get
			Return Me._TBL_SYSDOMAIN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSDOMAIN = Me._TBL_SYSDOMAIN.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._TBL_SYSDOMAIN.Entity = Nothing
					previousValue.TBL_SYSDATATYPE.Remove(Me)
				End If
				Me._TBL_SYSDOMAIN.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.TBL_SYSDATATYPE.Add(Me)
					Me._DOMAINID = value.DOMAINID
				Else
					Me._DOMAINID = CType(Nothing,Byte)
				End If
				Me.SendPropertyChanged("TBL_SYSDOMAIN")
			End If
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
	
	Private Sub attach_CTL_OLEDBVIEW_DERIVEDCOLUMN(ByVal entity As CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_DERIVEDCOLUMN(ByVal entity As CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Nothing
	End Sub
	
	Private Sub attach_TBL_PICKLIST(ByVal entity As TBL_PICKLIST)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Me
	End Sub
	
	Private Sub detach_TBL_PICKLIST(ByVal entity As TBL_PICKLIST)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Nothing
	End Sub
	
	Private Sub attach_TBL_SYSCOLUMN(ByVal entity As TBL_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Me
	End Sub
	
	Private Sub detach_TBL_SYSCOLUMN(ByVal entity As TBL_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSDATATYPE = Nothing
	End Sub
End Class
