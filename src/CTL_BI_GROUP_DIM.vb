' Maps rows of dbo.CTL_BI_GROUP_DIM through LINQ to SQL, pairing the integer primary key GROUPID
' with a GROUPNAME that accepts Nothing and is mapped as NVarChar(255). Each real change is
' reported through PropertyChanging before the field is written and through PropertyChanged after.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_GROUP_DIM")>  _
Public Class CTL_BI_GROUP_DIM
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _GROUPID As Integer

	Private _GROUPNAME As String

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPID As Integer
		Get
			Return Me._GROUPID
		End Get
		Set
			' Only an unequal value passes, so reassigning the current GROUPID does nothing and
			' listeners never see a no-op change.
			If ((Me._GROUPID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._GROUPID = value
				Me.SendPropertyChanged("GROUPID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPNAME", DbType:="NVarChar(255)")>  _
	Public Property GROUPNAME As String
		Get
			Return Me._GROUPNAME
		End Get
		Set
			If (String.Equals(Me._GROUPNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._GROUPNAME = value
				' The name passed here must match the property name exactly; a listener looking
				' the property up by this string will miss it if the two drift apart after a
				' rename.
				Me.SendPropertyChanged("GROUPNAME")
			End If
		End Set
	End Property

	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_GROUP_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
