' Maps rows of dbo.CTL_BI_HISTORYTYPE_DIM through LINQ to SQL: an integer primary key
' HISTORYTYPEID plus three text columns that accept Nothing. The three text columns are
' independent fields, and setting one never touches the others. Each setter raises
' PropertyChanging, writes its field, then raises PropertyChanged, and it does nothing when the
' value is unchanged.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_HISTORYTYPE_DIM")>  _
Public Class CTL_BI_HISTORYTYPE_DIM
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	''' <summary>
	''' Reused for every PropertyChanging notification, so its PropertyName is empty no matter which
	''' of the four properties is being set.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _HISTORYTYPEID As Integer

	Private _HISTORYTYPENAME As String

	Private _HISTORYTYPEGROUPNAME As String

	Private _HISTORYTYPESUPERGROUPNAME As String

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property HISTORYTYPEID As Integer
		Get
			Return Me._HISTORYTYPEID
		End Get
		Set
			If ((Me._HISTORYTYPEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._HISTORYTYPEID = value
				Me.SendPropertyChanged("HISTORYTYPEID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPENAME", DbType:="NVarChar(255)")>  _
	Public Property HISTORYTYPENAME As String
		Get
			Return Me._HISTORYTYPENAME
		End Get
		Set
			If (String.Equals(Me._HISTORYTYPENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._HISTORYTYPENAME = value
				Me.SendPropertyChanged("HISTORYTYPENAME")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPNAME", DbType:="NVarChar(255)")>  _
	Public Property HISTORYTYPEGROUPNAME As String
		Get
			Return Me._HISTORYTYPEGROUPNAME
		End Get
		Set
			If (String.Equals(Me._HISTORYTYPEGROUPNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._HISTORYTYPEGROUPNAME = value
				Me.SendPropertyChanged("HISTORYTYPEGROUPNAME")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESUPERGROUPNAME", DbType:="NVarChar(255)")>  _
	Public Property HISTORYTYPESUPERGROUPNAME As String
		Get
			Return Me._HISTORYTYPESUPERGROUPNAME
		End Get
		Set
			' The comparison is case-sensitive and handles Nothing: changing "Calls" to "calls"
			' raises both events, but assigning Nothing over Nothing raises neither.
			If (String.Equals(Me._HISTORYTYPESUPERGROUPNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._HISTORYTYPESUPERGROUPNAME = value
				Me.SendPropertyChanged("HISTORYTYPESUPERGROUPNAME")
			End If
		End Set
	End Property

	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		' Declared Overridable, so a derived class can replace the notification. Every setter in
		' this class routes through this method and SendPropertyChanged, so an override affects
		' all four properties at once.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_HISTORYTYPE_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
