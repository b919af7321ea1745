' Maps one row of the dbo.CTL_BI_GEOGRAPHY_DIM table to an object through LINQ to SQL attributes.
' GEOGRAPHYID is the single primary key, and the four text columns accept Nothing. Every property
' setter follows the same order: skip if the value is unchanged, raise PropertyChanging, store the
' field, then raise PropertyChanged with the property's name. A listener therefore sees the old
' value first and the new one after.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_GEOGRAPHY_DIM")>  _
Public Class CTL_BI_GEOGRAPHY_DIM
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	''' <summary>
	''' One shared instance with an empty property name is passed on every PropertyChanging raise,
	''' for all properties and all instances, so a handler cannot learn from it which property is
	''' about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _GEOGRAPHYID As Integer

	Private _COUNTRYNAME As String

	Private _STATEORPROVINCE As String

	Private _CITY As String

	Private _ZIPORPOSTALCODE As String

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GEOGRAPHYID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GEOGRAPHYID As Integer
		Get
			Return Me._GEOGRAPHYID
		End Get
		Set
			' A new instance holds 0 here, so assigning 0 raises no events, while assigning 5
			' raises both; any different integer counts as a change.
			If ((Me._GEOGRAPHYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._GEOGRAPHYID = value
				Me.SendPropertyChanged("GEOGRAPHYID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRYNAME", DbType:="NVarChar(255)")>  _
	Public Property COUNTRYNAME As String
		Get
			Return Me._COUNTRYNAME
		End Get
		Set
			' The shared String.Equals treats two Nothing values as equal and compares ordinally.
			' Nothing to Nothing is silent, while Nothing to an empty string, or "Lyon" to "LYON",
			' raises both events. No length check is made against the 255-character column.
			If (String.Equals(Me._COUNTRYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COUNTRYNAME = value
				Me.SendPropertyChanged("COUNTRYNAME")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATEORPROVINCE", DbType:="NVarChar(255)")>  _
	Public Property STATEORPROVINCE As String
		Get
			Return Me._STATEORPROVINCE
		End Get
		Set
			If (String.Equals(Me._STATEORPROVINCE, value) = false) Then
				Me.SendPropertyChanging
				Me._STATEORPROVINCE = value
				Me.SendPropertyChanged("STATEORPROVINCE")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(255)")>  _
	Public Property CITY As String
		Get
			Return Me._CITY
		End Get
		Set
			If (String.Equals(Me._CITY, value) = false) Then
				Me.SendPropertyChanging
				Me._CITY = value
				Me.SendPropertyChanged("CITY")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIPORPOSTALCODE", DbType:="NVarChar(255)")>  _
	Public Property ZIPORPOSTALCODE As String
		Get
			Return Me._ZIPORPOSTALCODE
		End Get
		Set
			If (String.Equals(Me._ZIPORPOSTALCODE, value) = false) Then
				Me.SendPropertyChanging
				Me._ZIPORPOSTALCODE = value
				Me.SendPropertyChanged("ZIPORPOSTALCODE")
			End If
		End Set
	End Property

	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_GEOGRAPHY_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		' Checking for subscribers first means no PropertyChangedEventArgs is allocated when
		' nobody listens.
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
