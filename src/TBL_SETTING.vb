' Maps one row of dbo.TBL_SETTING to an object for LINQ to SQL: a named string value, who last
' edited it and when, and the dependent TBL_ACCESSOR_SETTING rows as a collection. Each column
' setter compares the new value with the stored one. Only on a real change does it raise
' PropertyChanging before writing the field and PropertyChanged after, which lets a tracking
' DataContext snapshot the old state. The collection's attach and detach handlers keep each
' child's back-reference pointing at this row.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SETTING")>  _
Public Class TBL_SETTING
Implements INotifyPropertyChanging, INotifyPropertyChanged

''' <summary>
''' One shared instance with an empty property name serves every PropertyChanging raise, so setters
''' allocate nothing for that event.
''' </summary>
Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

Private _SETTINGID As System.Guid

Private _NAME As String

Private _SETTINGSTRINGVALUE As String

Private _EDITUSERID As System.Guid

Private _EDITDATE As Date

Private _TBL_ACCESSOR_SETTING As EntitySet(Of TBL_ACCESSOR_SETTING)

Public Sub New()
	MyBase.New
	' The two handlers run when a child enters or leaves the set, including through Assign, so the
	' child's own reference follows the collection.
	Me._TBL_ACCESSOR_SETTING = New EntitySet(Of TBL_ACCESSOR_SETTING)(AddressOf Me.attach_TBL_ACCESSOR_SETTING, AddressOf Me.detach_TBL_ACCESSOR_SETTING)
End Sub

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
Public Property SETTINGID() As System.Guid
	Get
		Return Me._SETTINGID
	End Get
	Set
		' Equal values skip the block, so setting a column to what it already holds marks nothing
		' as changed.
		If ((Me._SETTINGID = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._SETTINGID = value
			Me.SendPropertyChanged("SETTINGID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(450) NOT NULL", CanBeNull:=false)>  _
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

''' <summary>
''' UpdateCheck.Never leaves this column out of the optimistic concurrency comparison on update, so
''' a concurrent change to the value alone is not reported as a conflict.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGSTRINGVALUE", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
Public Property SETTINGSTRINGVALUE() As String
	Get
		Return Me._SETTINGSTRINGVALUE
	End Get
	Set
		If (String.Equals(Me._SETTINGSTRINGVALUE, value) = false) Then
			Me.SendPropertyChanging
			Me._SETTINGSTRINGVALUE = value
			Me.SendPropertyChanged("SETTINGSTRINGVALUE")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
Public Property EDITUSERID() As System.Guid
	Get
		Return Me._EDITUSERID
	End Get
	Set
		If ((Me._EDITUSERID = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._EDITUSERID = value
			Me.SendPropertyChanged("EDITUSERID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime NOT NULL")>  _
Public Property EDITDATE() As Date
	Get
		Return Me._EDITDATE
	End Get
	Set
		If ((Me._EDITDATE = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._EDITDATE = value
			Me.SendPropertyChanged("EDITDATE")
		End If
	End Set
End Property

''' <summary>
''' The recorded rule is CASCADE, so deleting a setting row in the database also removes its
''' accessor rows.
''' </summary>
<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_SETTING_SETTINGID_FK", Storage:="_TBL_ACCESSOR_SETTING", ThisKey:="SETTINGID", OtherKey:="SETTINGID", DeleteRule:="CASCADE")>  _
Public Property TBL_ACCESSOR_SETTING() As EntitySet(Of TBL_ACCESSOR_SETTING)
	Get
		Return Me._TBL_ACCESSOR_SETTING
	End Get
	Set
		Me._TBL_ACCESSOR_SETTING.Assign(value)
	End Set
End Property

Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

Protected Overridable Sub SendPropertyChanging()
	If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
				= true) Then
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End If
End Sub

Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
	If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
				= true) Then
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End If
End Sub

''' <summary>
''' PropertyChanging is raised on this setting first, marking it as changing, before the child is
''' pointed back at it.
''' </summary>
Private Sub attach_TBL_ACCESSOR_SETTING(ByVal entity As TBL_ACCESSOR_SETTING)
	Me.SendPropertyChanging
	entity.TBL_SETTING = Me
End Sub

Private Sub detach_TBL_ACCESSOR_SETTING(ByVal entity As TBL_ACCESSOR_SETTING)
	Me.SendPropertyChanging
	entity.TBL_SETTING = Nothing
End Sub
End Class
