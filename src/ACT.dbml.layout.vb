' LINQ to SQL entity classes that map four database tables, so a DataContext can query rows and
' track changes to them. Each property setter follows the same order: compare the new value with
' the stored one, raise PropertyChanging, store the value, then raise PropertyChanged with the
' property name. CTL_ACTIVITY_ABL_ACTIVITY is a link row whose composite key is two GUIDs, and
' each GUID is also a foreign key to an entity held in an EntityRef. Its association setters keep
' the key fields and the other side's collections consistent. The calendar dimension has string
' columns that the server computes, and the company and contact dimensions are plain id and name
' pairs.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' Link row pairing one TBL_ACTIVITY with one CTL_ABL_ACTIVITY; its identity is the pair ACTIVITYID
''' plus ABL_ACTIVITYID, both marked as primary key.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ACTIVITY_ABL_ACTIVITY")>  _
Public Class CTL_ACTIVITY_ABL_ACTIVITY
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' A single shared args instance carrying no property name, reused by every
	''' SendPropertyChanging call so that no object is allocated on each set.
	''' </summary>
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ACTIVITYID As Global.System.Guid
	
	Private _ABL_ACTIVITYID As Global.System.Guid
	
	Private _CREATEDATE As Date
	
	Private _ABL_BACKOFFICE_RECORDID As String
	
	''' <summary>
	''' Holds the associated CTL_ABL_ACTIVITY, whether loaded or assigned; the ABL_ACTIVITYID setter
	''' checks HasLoadedOrAssignedValue on this field.
	''' </summary>
	Private _CTL_ABL_ACTIVITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_ACTIVITY)
	
	Private _TBL_ACTIVITY As Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITY)
	
	Public Sub New()
		MyBase.New
		' Both references start empty with nothing loaded or assigned, so the raw key setters are
		' allowed until an association is touched.
		Me._CTL_ABL_ACTIVITY = New Global.System.Data.Linq.EntityRef(Of CTL_ABL_ACTIVITY)
		Me._TBL_ACTIVITY = New Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITY)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYID() As Global.System.Guid
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			' Setting the same GUID again raises no events, so the change tracker records no
			' modification.
			If ((Me._ACTIVITYID = value)  _
						= false) Then
				' Once the TBL_ACTIVITY reference is loaded or assigned, the key may only change
				' through that association; changing it directly would leave key and reference
				' disagreeing, so the setter throws instead.
				If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				' Changing is raised before the field is written so that listeners still see the
				' old value.
				Me.SendPropertyChanging
				Me._ACTIVITYID = value
				Me.SendPropertyChanged("ACTIVITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ABL_ACTIVITYID() As Global.System.Guid
		Get
			Return Me._ABL_ACTIVITYID
		End Get
		Set
			If ((Me._ABL_ACTIVITYID = value)  _
						= false) Then
				' Same guard for the CTL_ABL_ACTIVITY association: with that reference loaded or
				' assigned, this key is read-only and must be changed by assigning
				' CTL_ABL_ACTIVITY.
				If Me._CTL_ABL_ACTIVITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ABL_ACTIVITYID = value
				Me.SendPropertyChanged("ABL_ACTIVITYID")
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
	
	''' <summary>
	''' The shared String.Equals accepts Nothing on either side, so two Nothing values count as
	''' equal and raise no events, while Nothing compared with any non-null string counts as a
	''' change.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_BACKOFFICE_RECORDID", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
	Public Property ABL_BACKOFFICE_RECORDID() As String
		Get
			Return Me._ABL_BACKOFFICE_RECORDID
		End Get
		Set
			If (String.Equals(Me._ABL_BACKOFFICE_RECORDID, value) = false) Then
				Me.SendPropertyChanging
				Me._ABL_BACKOFFICE_RECORDID = value
				Me.SendPropertyChanged("ABL_BACKOFFICE_RECORDID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means that setting this association to Nothing marks the link row for deletion
	''' when changes are submitted, instead of leaving it without a parent.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ABL_ACTIVITY_ABL_ACTIVITYID_FK", Storage:="_CTL_ABL_ACTIVITY", ThisKey:="ABL_ACTIVITYID", OtherKey:="ABL_ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_ACTIVITY() As CTL_ABL_ACTIVITY
		Get
			Return Me._CTL_ABL_ACTIVITY.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_ACTIVITY = Me._CTL_ABL_ACTIVITY.Entity
			' The body runs when the value differs or when nothing has been loaded yet, so even
			' assigning Nothing to an untouched reference is recorded as an assigned value.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is detached before the old parent's collection drops this row,
					' so during Remove the row no longer points at the old parent.
					Me._CTL_ABL_ACTIVITY.Entity = Nothing
					previousValue.CTL_ACTIVITY_ABL_ACTIVITY.Remove(Me)
				End If
				Me._CTL_ABL_ACTIVITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' The row joins the new parent's collection, and the parent's key is copied
					' straight into the backing field. The ABL_ACTIVITYID setter would throw here,
					' because the reference now has an assigned value. For example, assigning a
					' parent whose ABL_ACTIVITYID is G makes this row's ABL_ACTIVITYID return G.
					value.CTL_ACTIVITY_ABL_ACTIVITY.Add(Me)
					Me._ABL_ACTIVITYID = value.ABL_ACTIVITYID
				Else
					' With no parent, the key falls back to the default Guid value.
					Me._ABL_ACTIVITYID = CType(Nothing,Global.System.Guid)
				End If
				' Only the association name is announced; no separate ABL_ACTIVITYID notification
				' is raised, even though that key field changed above.
				Me.SendPropertyChanged("CTL_ABL_ACTIVITY")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Mirrors the CTL_ABL_ACTIVITY association, but uses ACTIVITYID and the TBL_ACTIVITY side's
	''' CTL_ACTIVITY_ABL_ACTIVITY collection.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ABL_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACTIVITY() As TBL_ACTIVITY
		Get
			Return Me._TBL_ACTIVITY.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACTIVITY.Entity = Nothing
					previousValue.CTL_ACTIVITY_ABL_ACTIVITY.Remove(Me)
				End If
				Me._TBL_ACTIVITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ACTIVITY_ABL_ACTIVITY.Add(Me)
					' The key is written to the backing field for the same reason as in the other
					' association: the ACTIVITYID setter would throw now that the reference is
					' assigned.
					Me._ACTIVITYID = value.ACTIVITYID
				Else
					Me._ACTIVITYID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACTIVITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the backing field Visual Basic creates for the event; checking it
	''' skips the raise when no handler is attached. The method is overridable so that subclasses
	''' can observe every change.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, Global.ACTWinForms.CTL_ACTIVITY_ABL_ACTIVITY.emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the changing event, each call allocates new args carrying the property name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Calendar dimension keyed by the date; the other four columns are text values the server derives
''' from that date.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_CALENDARDATE_DIM")>  _
Public Class CTL_BI_CALENDARDATE_DIM
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _CALENDARDATE As Date
	
	Private _YEAR As String
	
	Private _MONTH As String
	
	Private _QUARTER As String
	
	Private _DAYOFWEEK As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARDATE", DbType:="DateTime NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CALENDARDATE() As Date
		Get
			Return Me._CALENDARDATE
		End Get
		Set
			If ((Me._CALENDARDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CALENDARDATE = value
				Me.SendPropertyChanged("CALENDARDATE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' IsDbGenerated with AutoSync Always means the server computes this value from CalendarDate
	''' using the given expression, and it is read back after every insert and update. UpdateCheck
	''' Never keeps the column out of optimistic concurrency checks. For example, a date in the
	''' third quarter yields QUARTER as the text "3".
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_YEAR", AutoSync:=AutoSync.Always, DbType:="NVarChar(64)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([nvarchar](64),datepart(year,[CalendarDate]),(0)) collate Latin1_General_CI_AS)")>  _
	Public Property YEAR() As String
		Get
			Return Me._YEAR
		End Get
		Set
			' Values set here are replaced by the server value on the next sync, because the
			' column is computed.
			If (String.Equals(Me._YEAR, value) = false) Then
				Me.SendPropertyChanging
				Me._YEAR = value
				Me.SendPropertyChanged("YEAR")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Uses DATENAME, so the month is stored as its name text rather than as a number.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MONTH", AutoSync:=AutoSync.Always, DbType:="NVarChar(64)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([nvarchar](64),datename(month,[calendarDate]),(0)) collate Latin1_General_CI"& _ 
		"_AS)")>  _
	Public Property MONTH() As String
		Get
			Return Me._MONTH
		End Get
		Set
			If (String.Equals(Me._MONTH, value) = false) Then
				Me.SendPropertyChanging
				Me._MONTH = value
				Me.SendPropertyChanged("MONTH")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUARTER", AutoSync:=AutoSync.Always, DbType:="NVarChar(64)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([nvarchar](64),datepart(quarter,[calendarDate]),(0)) collate Latin1_Gene"& _ 
		"ral_CI_AS)")>  _
	Public Property QUARTER() As String
		Get
			Return Me._QUARTER
		End Get
		Set
			If (String.Equals(Me._QUARTER, value) = false) Then
				Me.SendPropertyChanging
				Me._QUARTER = value
				Me.SendPropertyChanged("QUARTER")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Also uses DATENAME, so this holds the weekday's name rather than its number.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DAYOFWEEK", AutoSync:=AutoSync.Always, DbType:="NVarChar(64)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([nvarchar](64),datename(weekday,[calendarDate]),(0)) collate Latin1_Gene"& _ 
		"ral_CI_AS)")>  _
	Public Property DAYOFWEEK() As String
		Get
			Return Me._DAYOFWEEK
		End Get
		Set
			If (String.Equals(Me._DAYOFWEEK, value) = false) Then
				Me.SendPropertyChanging
				Me._DAYOFWEEK = value
				Me.SendPropertyChanged("DAYOFWEEK")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Same raise helpers as in the other entity classes, each bound to this class's own shared
	''' empty args.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, Global.ACTWinForms.CTL_BI_CALENDARDATE_DIM.emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Company dimension with an integer key and a name column; the name has no NOT NULL, so Nothing is
''' a valid value.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_COMPANY_DIM")>  _
Public Class CTL_BI_COMPANY_DIM
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _COMPANYID As Integer
	
	Private _COMPANYNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID() As Integer
		Get
			Return Me._COMPANYID
		End Get
		Set
			' A plain integer comparison; assigning the same id raises no events.
			If ((Me._COMPANYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._COMPANYID = value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(255)")>  _
	Public Property COMPANYNAME() As String
		Get
			Return Me._COMPANYNAME
		End Get
		Set
			' Nothing and a non-null name count as different, so clearing a name raises both
			' events.
			If (String.Equals(Me._COMPANYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COMPANYNAME = value
				Me.SendPropertyChanged("COMPANYNAME")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, Global.ACTWinForms.CTL_BI_COMPANY_DIM.emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Contact dimension with the same shape as the company dimension: an integer key plus a nullable
''' name.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_BI_CONTACT_DIM")>  _
Public Class CTL_BI_CONTACT_DIM
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _CONTACTID As Integer
	
	Private _CONTACTNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONTACTID() As Integer
		Get
			Return Me._CONTACTID
		End Get
		Set
			' Changing the primary key of an attached row still goes through the normal change
			' events, because no association guards this key.
			If ((Me._CONTACTID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTACTID = value
				Me.SendPropertyChanged("CONTACTID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTNAME", DbType:="NVarChar(255)")>  _
	Public Property CONTACTNAME() As String
		Get
			Return Me._CONTACTNAME
		End Get
		Set
			' Same null-tolerant comparison as COMPANYNAME; an unchanged name is not tracked.
			If (String.Equals(Me._CONTACTNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._CONTACTNAME = value
				Me.SendPropertyChanged("CONTACTNAME")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises nothing when no handler is attached, so an entity created outside a DataContext still
	''' accepts property sets.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, Global.ACTWinForms.CTL_BI_CONTACT_DIM.emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' The name passed here is the property name as a literal, so a renamed property must also have
	''' its literal in the setter updated.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
