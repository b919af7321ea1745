Imports System.ComponentModel
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.CTL_BI_OPPORTUNITY_DIM")> _
Partial Public Class CTL_BI_OPPORTUNITY_DIM
	Inherits Object
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _OPPORTUNITYID As Integer

	Private _OPPORTUNITYNAME As String

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Public Sub New()
		MyBase.New
	End Sub

	<Column(Storage:="_OPPORTUNITYID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property OPPORTUNITYID() As Integer
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set(value As Integer)
			If (Me._OPPORTUNITYID <> value) Then
				Me.SendPropertyChanging()
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property

	<Column(Storage:="_OPPORTUNITYNAME", DbType:="NVarChar(255)")> _
	Public Property OPPORTUNITYNAME() As String
		Get
			Return Me._OPPORTUNITYNAME
		End Get
		Set(value As String)
			If (String.Equals(Me._OPPORTUNITYNAME, value) = False) Then
				Me.SendPropertyChanging()
				Me._OPPORTUNITYNAME = value
				Me.SendPropertyChanged("OPPORTUNITYNAME")
			End If
		End Set
	End Property

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_OPPORTUNITY_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.CTL_BI_OPPORTUNITY_FACT")> _
Partial Public Class CTL_BI_OPPORTUNITY_FACT
	Inherits Object
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _INDUSTRYID As Integer

	Private _CALENDARDATE As Date

	Private _USERID As Integer

	Private _COMPANYID As Integer

	Private _GEOGRAPHYID As Integer

	Private _OPPORTUNITYSTATUSID As Integer

	Private _COUNT As Integer

	Private _AMOUNT As Decimal

	Private _GROSSMARGIN As Decimal

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Public Sub New()
		MyBase.New
	End Sub

	<Column(Storage:="_INDUSTRYID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property INDUSTRYID() As Integer
		Get
			Return Me._INDUSTRYID
		End Get
		Set(value As Integer)
			If (Me._INDUSTRYID <> value) Then
				Me.SendPropertyChanging()
				Me._INDUSTRYID = value
				Me.SendPropertyChanged("INDUSTRYID")
			End If
		End Set
	End Property

	<Column(Storage:="_CALENDARDATE", DbType:="DateTime NOT NULL", IsPrimaryKey:=True)> _
	Public Property CALENDARDATE() As Date
		Get
			Return Me._CALENDARDATE
		End Get
		Set(value As Date)
			If (Me._CALENDARDATE <> value) Then
				Me.SendPropertyChanging()
				Me._CALENDARDATE = value
				Me.SendPropertyChanged("CALENDARDATE")
			End If
		End Set
	End Property

	<Column(Storage:="_USERID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property USERID() As Integer
		Get
			Return Me._USERID
		End Get
		Set(value As Integer)
			If (Me._USERID <> value) Then
				Me.SendPropertyChanging()
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property

	<Column(Storage:="_COMPANYID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property COMPANYID() As Integer
		Get
			Return Me._COMPANYID
		End Get
		Set(value As Integer)
			If (Me._COMPANYID <> value) Then
				Me.SendPropertyChanging()
				Me._COMPANYID = value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property

	<Column(Storage:="_GEOGRAPHYID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property GEOGRAPHYID() As Integer
		Get
			Return Me._GEOGRAPHYID
		End Get
		Set(value As Integer)
			If (Me._GEOGRAPHYID <> value) Then
				Me.SendPropertyChanging()
				Me._GEOGRAPHYID = value
				Me.SendPropertyChanged("GEOGRAPHYID")
			End If
		End Set
	End Property

	<Column(Storage:="_OPPORTUNITYSTATUSID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property OPPORTUNITYSTATUSID() As Integer
		Get
			Return Me._OPPORTUNITYSTATUSID
		End Get
		Set(value As Integer)
			If (Me._OPPORTUNITYSTATUSID <> value) Then
				Me.SendPropertyChanging()
				Me._OPPORTUNITYSTATUSID = value
				Me.SendPropertyChanged("OPPORTUNITYSTATUSID")
			End If
		End Set
	End Property

	<Column(Storage:="_COUNT", DbType:="Int NOT NULL")> _
	Public Property COUNT() As Integer
		Get
			Return Me._COUNT
		End Get
		Set(value As Integer)
			If (Me._COUNT <> value) Then
				Me.SendPropertyChanging()
				Me._COUNT = value
				Me.SendPropertyChanged("COUNT")
			End If
		End Set
	End Property

	<Column(Storage:="_AMOUNT", DbType:="Money NOT NULL")> _
	Public Property AMOUNT() As Decimal
		Get
			Return Me._AMOUNT
		End Get
		Set(value As Decimal)
			If (Me._AMOUNT <> value) Then
				Me.SendPropertyChanging()
				Me._AMOUNT = value
				Me.SendPropertyChanged("AMOUNT")
			End If
		End Set
	End Property

	<Column(Storage:="_GROSSMARGIN", DbType:="Money NOT NULL")> _
	Public Property GROSSMARGIN() As Decimal
		Get
			Return Me._GROSSMARGIN
		End Get
		Set(value As Decimal)
			If (Me._GROSSMARGIN <> value) Then
				Me.SendPropertyChanging()
				Me._GROSSMARGIN = value
				Me.SendPropertyChanged("GROSSMARGIN")
			End If
		End Set
	End Property

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_OPPORTUNITY_FACT.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.CTL_BI_OPPORTUNITYSTATUS_DIM")> _
Partial Public Class CTL_BI_OPPORTUNITYSTATUS_DIM
	Inherits Object
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _OPPORTUNITYSTATUSID As Integer

	Private _OPPORTUNITYSTATUSNAME As String

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Public Sub New()
		MyBase.New
	End Sub

	<Column(Storage:="_OPPORTUNITYSTATUSID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property OPPORTUNITYSTATUSID() As Integer
		Get
			Return Me._OPPORTUNITYSTATUSID
		End Get
		Set(value As Integer)
			If (Me._OPPORTUNITYSTATUSID <> value) Then
				Me.SendPropertyChanging()
				Me._OPPORTUNITYSTATUSID = value
				Me.SendPropertyChanged("OPPORTUNITYSTATUSID")
			End If
		End Set
	End Property

	<Column(Storage:="_OPPORTUNITYSTATUSNAME", DbType:="NVarChar(255)")> _
	Public Property OPPORTUNITYSTATUSNAME() As String
		Get
			Return Me._OPPORTUNITYSTATUSNAME
		End Get
		Set(value As String)
			If (String.Equals(Me._OPPORTUNITYSTATUSNAME, value) = False) Then
				Me.SendPropertyChanging()
				Me._OPPORTUNITYSTATUSNAME = value
				Me.SendPropertyChanged("OPPORTUNITYSTATUSNAME")
			End If
		End Set
	End Property

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_OPPORTUNITYSTATUS_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.CTL_BI_USER_DIM")> _
Partial Public Class CTL_BI_USER_DIM
	Inherits Object
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _USERID As Integer

	Private _USERNAME As String

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Public Sub New()
		MyBase.New
	End Sub

	<Column(Storage:="_USERID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
	Public Property USERID() As Integer
		Get
			Return Me._USERID
		End Get
		Set(value As Integer)
			If (Me._USERID <> value) Then
				Me.SendPropertyChanging()
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property

	<Column(Storage:="_USERNAME", DbType:="NVarChar(255)")> _
	Public Property USERNAME() As String
		Get
			Return Me._USERNAME
		End Get
		Set(value As String)
			If (String.Equals(Me._USERNAME, value) = False) Then
				Me.SendPropertyChanging()
				Me._USERNAME = value
				Me.SendPropertyChanged("USERNAME")
			End If
		End Set
	End Property

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, CTL_BI_USER_DIM.emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
