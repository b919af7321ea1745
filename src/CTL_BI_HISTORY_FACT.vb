' Maps rows of dbo.CTL_BI_HISTORY_FACT through LINQ to SQL. The primary key is composite: a date
' and six integer ids together identify a row, and only the two BigInt columns COUNT and DURATION
' lie outside the key. HISTORYTYPEID and GROUPID share names with the keys of
' CTL_BI_HISTORYTYPE_DIM and CTL_BI_GROUP_DIM, but no association is mapped here, so linking them
' is left to queries. Setters notify listeners before and after each real change, as in the other
' classes of this document.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_HISTORY_FACT")>  _
Public Class CTL_BI_HISTORY_FACT
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' Defaults to Date.MinValue until set. Every column here is NOT NULL and every field is a
	''' value type, so no field in this class can hold a missing value.
	''' </summary>
	Private _CALENDARDATE As Date

	Private _COMPANYID As Integer

	Private _OPPORTUNITYID As Integer

	Private _HISTORYTYPEID As Integer

	Private _CONTACTID As Integer

	Private _GROUPID As Integer

	Private _USERID As Integer

	Private _COUNT As Long

	Private _DURATION As Long

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARDATE", DbType:="DateTime NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CALENDARDATE As Date
		Get
			Return Me._CALENDARDATE
		End Get
		Set
			' Date equality compares ticks only. Two values for the same ticks but a different
			' Kind count as equal and raise no events, while a difference of a single tick counts
			' as a change.
			If ((Me._CALENDARDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CALENDARDATE = value
				Me.SendPropertyChanged("CALENDARDATE")
			End If
		End Set
	End Property

	''' <summary>
	''' Each of the seven IsPrimaryKey columns is part of the row's identity: two rows with
	''' identical date and ids except USERID 3 versus 4 are distinct rows.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID As Integer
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property OPPORTUNITYID As Integer
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property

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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONTACTID As Integer
		Get
			Return Me._CONTACTID
		End Get
		Set
			If ((Me._CONTACTID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTACTID = value
				Me.SendPropertyChanged("CONTACTID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPID As Integer
		Get
			Return Me._GROUPID
		End Get
		Set
			If ((Me._GROUPID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._GROUPID = value
				Me.SendPropertyChanged("GROUPID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property USERID As Integer
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property

	''' <summary>
	''' COUNT and DURATION are Long to match BigInt; neither setter rejects zero or negative values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNT", DbType:="BigInt NOT NULL")>  _
	Public Property COUNT As Long
		Get
			Return Me._COUNT
		End Get
		Set
			If ((Me._COUNT = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._COUNT = value
				Me.SendPropertyChanged("COUNT")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DURATION", DbType:="BigInt NOT NULL")>  _
	Public Property DURATION As Long
		Get
			Return Me._DURATION
		End Get
		Set
			If ((Me._DURATION = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DURATION = value
				Me.SendPropertyChanged("DURATION")
			End If
		End Set
	End Property

	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	''' <summary>
	''' Raised before the field changes, so a subscriber can still read the old key or measure value
	''' through the property getters of the sender.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_HISTORY_FACT.emptyChangingEventArgs)
		End If
	End Sub

	''' <summary>
	''' A new PropertyChangedEventArgs is created per raise, carrying the exact property name passed
	''' by the setter.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
