' Maps rows of dbo.CTL_BI_INDUSTRY_DIM through LINQ to SQL, with INDUSTRYID as the primary key and
' an INDUSTRYNAME that accepts Nothing. Both setters fire PropertyChanging, store the value and
' fire PropertyChanged, and they skip all three steps for an equal value.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_INDUSTRY_DIM")>  _
Public Class CTL_BI_INDUSTRY_DIM
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	''' <summary>
	''' Shared across all instances. Handlers receive String.Empty as PropertyName for every pending
	''' change, so learning which property changed requires the later PropertyChanged event.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _INDUSTRYID As Integer

	Private _INDUSTRYNAME As String

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDUSTRYID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property INDUSTRYID As Integer
		Get
			Return Me._INDUSTRYID
		End Get
		Set
			If ((Me._INDUSTRYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._INDUSTRYID = value
				Me.SendPropertyChanged("INDUSTRYID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDUSTRYNAME", DbType:="NVarChar(255)")>  _
	Public Property INDUSTRYNAME As String
		Get
			Return Me._INDUSTRYNAME
		End Get
		Set
			' A new instance starts with Nothing here, so the first assignment of any non-null
			' name, even an empty string, raises both events.
			If (String.Equals(Me._INDUSTRYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._INDUSTRYNAME = value
				Me.SendPropertyChanged("INDUSTRYNAME")
			End If
		End Set
	End Property

	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_INDUSTRY_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
