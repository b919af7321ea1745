' Maps one row of dbo.TBL_HISTORYTYPE_SUPERGROUP to an object that LINQ to SQL can load, track and
' save. Each column setter skips unchanged values, then runs the partial Changing hook, raises
' PropertyChanging, stores the value, raises PropertyChanged and runs the Changed hook. Related
' group rows sit in an EntitySet whose add and remove callbacks point each group back at this
' object.
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Table(Name:="dbo.TBL_HISTORYTYPE_SUPERGROUP")>  _
Partial Public Class TBL_HISTORYTYPE_SUPERGROUP
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging raise, so
	''' listeners learn only that this object is about to change, not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _HISTORYTYPESUPERGROUPGUID As System.Guid
	
	Private _HISTORYTYPESUPERGROUPID As Short
	
	Private _NAME As String
	
	Private _TBL_HISTORYTYPE_GROUP As EntitySet(Of TBL_HISTORYTYPE_GROUP)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnHISTORYTYPESUPERGROUPGUIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnHISTORYTYPESUPERGROUPGUIDChanged()
	End Sub
	Partial Private Sub OnHISTORYTYPESUPERGROUPIDChanging(ByVal value As Short)
	End Sub
	Partial Private Sub OnHISTORYTYPESUPERGROUPIDChanged()
	End Sub
	Partial Private Sub OnNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnNAMEChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		' These callbacks run whenever a group enters or leaves the set, including through Assign,
		' so the group's link to its supergroup follows the collection.
		Me._TBL_HISTORYTYPE_GROUP = New EntitySet(Of TBL_HISTORYTYPE_GROUP)(AddressOf Me.attach_TBL_HISTORYTYPE_GROUP, AddressOf Me.detach_TBL_HISTORYTYPE_GROUP)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESUPERGROUPGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property HISTORYTYPESUPERGROUPGUID() As System.Guid
		Get
			Return Me._HISTORYTYPESUPERGROUPGUID
		End Get
		Set
				' Guids compare by value, so assigning an equal Guid leaves the field alone and
				' raises no events, and the object is not marked as changed.
				If ((Me._HISTORYTYPESUPERGROUPGUID = value)  _
							= false) Then
				Me.OnHISTORYTYPESUPERGROUPGUIDChanging(value)
				Me.SendPropertyChanging
				Me._HISTORYTYPESUPERGROUPGUID = value
				Me.SendPropertyChanged("HISTORYTYPESUPERGROUPGUID")
				Me.OnHISTORYTYPESUPERGROUPGUIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESUPERGROUPID", DbType:="SmallInt NOT NULL")>  _
	Public Property HISTORYTYPESUPERGROUPID() As Short
		Get
			Return Me._HISTORYTYPESUPERGROUPID
		End Get
		Set
				If ((Me._HISTORYTYPESUPERGROUPID = value)  _
							= false) Then
				Me.OnHISTORYTYPESUPERGROUPIDChanging(value)
				Me.SendPropertyChanging
				Me._HISTORYTYPESUPERGROUPID = value
				Me.SendPropertyChanged("HISTORYTYPESUPERGROUPID")
				Me.OnHISTORYTYPESUPERGROUPIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
				' String.Equals is ordinal and case-sensitive and treats two Nothing values as
				' equal, so "Abc" replacing "abc" is a change while Nothing replacing Nothing is
				' not.
				If (String.Equals(Me._NAME, value) = false) Then
				Me.OnNAMEChanging(value)
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
				Me.OnNAMEChanged
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Groups are matched on the SmallInt HISTORYTYPESUPERGROUPID, not on the Guid primary key, so
	''' changing that number changes which group rows relate to this one.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_GROUP_HISTORYTYPESUPERGROUPID_FK", Storage:="_TBL_HISTORYTYPE_GROUP", ThisKey:="HISTORYTYPESUPERGROUPID", OtherKey:="HISTORYTYPESUPERGROUPID", DeleteRule:="CASCADE")>  _
	Public Property TBL_HISTORYTYPE_GROUP() As EntitySet(Of TBL_HISTORYTYPE_GROUP)
		Get
			Return Me._TBL_HISTORYTYPE_GROUP
		End Get
		Set
			' Assign keeps this EntitySet instance and replaces its contents, so the attach and
			' detach callbacks still run.
			Me._TBL_HISTORYTYPE_GROUP.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
	''' <summary>
	''' Raises PropertyChanging on this supergroup before linking the group, so a change tracker
	''' sees this object as touched when its set gains a member.
	''' </summary>
	Private Sub attach_TBL_HISTORYTYPE_GROUP(ByVal entity As TBL_HISTORYTYPE_GROUP)
		Me.SendPropertyChanging
		entity.TBL_HISTORYTYPE_SUPERGROUP = Me
	End Sub
	
	Private Sub detach_TBL_HISTORYTYPE_GROUP(ByVal entity As TBL_HISTORYTYPE_GROUP)
		Me.SendPropertyChanging
		entity.TBL_HISTORYTYPE_SUPERGROUP = Nothing
	End Sub
End Class
