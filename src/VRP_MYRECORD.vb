' Describes one row of dbo.VRP_MYRECORD for LINQ to SQL, holding IDs, a name, two status columns,
' login and role columns, and create and edit audit columns. Nullable types mirror columns
' declared without NOT NULL. Queries fill the Storage fields directly and do not go through the
' setters. No member is marked IsPrimaryKey, so LINQ to SQL reads these rows but does not submit
' changes to them.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.VRP_MYRECORD")> _
Public Class VRP_MYRECORD
	Inherits Object

	#Region "Private Fields"
	Private _ACCESSORID As System.Guid

	Private _USERID As System.Nullable(Of Guid)

	Private _NAME As String

	''' <summary>
	''' It holds an Int column, so the value is numeric and not a string.
	''' </summary>
	Private _DESCRIPTION As System.Nullable(Of Integer)

	''' <summary>
	''' A Byte matches TinyInt, so the range is 0 to 255.
	''' </summary>
	Private _STATUSNUM As System.Byte

	Private _STATUS As String

	Private _ISVERIFIED As System.Nullable(Of Boolean)

	Private _CONTACTID As System.Nullable(Of Guid)

	Private _ROLEID As System.Nullable(Of Guid)

	Private _ROLENAME As String

	Private _USERLOGIN As String

	Private _PASSWORD As String

	Private _ISPWDCASESENSITIVE As System.Nullable(Of Boolean)

	Private _LOGONDATE As System.Nullable(Of DateTime)

	Private _LOGOFFDATE As System.Nullable(Of DateTime)

	Private _CREATEUSERID As System.Guid

	Private _CREATEDATE As System.DateTime

	Private _EDITUSERID As System.Nullable(Of Guid)

	Private _EDITDATE As System.Nullable(Of DateTime)
	#End Region

	''' <summary>
	''' LINQ to SQL calls this parameterless constructor once for each row it materializes.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' These Column attributes give no Name, so LINQ to SQL uses the property name as the column
	''' name, and renaming a property changes the column it binds to.
	''' </summary>
	<Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._ACCESSORID = value)  _
						= false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property

	<Column(Storage:="_USERID", DbType:="UniqueIdentifier")> _
	Public Property USERID() As System.Nullable(Of Guid)
		Get
			Return Me._USERID
		End Get
		Set(ByVal value As System.Nullable(Of Guid))
			' Nullable Equals treats two Nothing values as equal and Nothing against Guid.Empty as
			' unequal, so Nothing and an empty GUID stay distinct.
			If (Me._USERID.Equals(value) = false) Then
				Me._USERID = value
			End If
		End Set
	End Property

	<Column(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set(ByVal value As String)
			' String.Equals accepts Nothing on either side and compares with case, so "Admin" and
			' "admin" count as different.
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_DESCRIPTION", DbType:="Int")> _
	Public Property DESCRIPTION() As System.Nullable(Of Integer)
		Get
			Return Me._DESCRIPTION
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._DESCRIPTION.Equals(value) = false) Then
				Me._DESCRIPTION = value
			End If
		End Set
	End Property

	<Column(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")> _
	Public Property STATUSNUM() As System.Byte
		Get
			Return Me._STATUSNUM
		End Get
		Set(ByVal value As System.Byte)
			If ((Me._STATUSNUM = value)  _
						= false) Then
				Me._STATUSNUM = value
			End If
		End Set
	End Property

	''' <summary>
	''' The NOT NULL column takes at most 20 characters, and CanBeNull:=false marks Nothing as
	''' invalid for it.
	''' </summary>
	<Column(Storage:="_STATUS", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)> _
	Public Property STATUS() As String
		Get
			Return Me._STATUS
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._STATUS, value) = false) Then
				Me._STATUS = value
			End If
		End Set
	End Property

	<Column(Storage:="_ISVERIFIED", DbType:="Bit")> _
	Public Property ISVERIFIED() As System.Nullable(Of Boolean)
		Get
			Return Me._ISVERIFIED
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			' A Nullable(Of Boolean) has three states, and Equals treats Nothing as different from
			' False, so assigning False over Nothing does change the field.
			If (Me._ISVERIFIED.Equals(value) = false) Then
				Me._ISVERIFIED = value
			End If
		End Set
	End Property

	<Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
	Public Property CONTACTID() As System.Nullable(Of Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set(ByVal value As System.Nullable(Of Guid))
			If (Me._CONTACTID.Equals(value) = false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property

	<Column(Storage:="_ROLEID", DbType:="UniqueIdentifier")> _
	Public Property ROLEID() As System.Nullable(Of Guid)
		Get
			Return Me._ROLEID
		End Get
		Set(ByVal value As System.Nullable(Of Guid))
			If (Me._ROLEID.Equals(value) = false) Then
				Me._ROLEID = value
			End If
		End Set
	End Property

	<Column(Storage:="_ROLENAME", DbType:="NVarChar(64)")> _
	Public Property ROLENAME() As String
		Get
			Return Me._ROLENAME
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ROLENAME, value) = false) Then
				Me._ROLENAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_USERLOGIN", DbType:="NVarChar(128)")> _
	Public Property USERLOGIN() As String
		Get
			Return Me._USERLOGIN
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._USERLOGIN, value) = false) Then
				Me._USERLOGIN = value
			End If
		End Set
	End Property

	<Column(Storage:="_PASSWORD", DbType:="NVarChar(50)")> _
	Public Property PASSWORD() As String
		Get
			Return Me._PASSWORD
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PASSWORD, value) = false) Then
				Me._PASSWORD = value
			End If
		End Set
	End Property

	<Column(Storage:="_ISPWDCASESENSITIVE", DbType:="Bit")> _
	Public Property ISPWDCASESENSITIVE() As System.Nullable(Of Boolean)
		Get
			Return Me._ISPWDCASESENSITIVE
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			' Same three-state rule: Nothing, True and False are each distinct values here.
			If (Me._ISPWDCASESENSITIVE.Equals(value) = false) Then
				Me._ISPWDCASESENSITIVE = value
			End If
		End Set
	End Property

	<Column(Storage:="_LOGONDATE", DbType:="DateTime")> _
	Public Property LOGONDATE() As System.Nullable(Of DateTime)
		Get
			Return Me._LOGONDATE
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			If (Me._LOGONDATE.Equals(value) = false) Then
				Me._LOGONDATE = value
			End If
		End Set
	End Property

	<Column(Storage:="_LOGOFFDATE", DbType:="DateTime")> _
	Public Property LOGOFFDATE() As System.Nullable(Of DateTime)
		Get
			Return Me._LOGOFFDATE
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			If (Me._LOGOFFDATE.Equals(value) = false) Then
				Me._LOGOFFDATE = value
			End If
		End Set
	End Property

	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property

	''' <summary>
	''' DateTime NOT NULL, so a new instance's DateTime.MinValue lies outside SQL Server's range,
	''' which starts in 1753.
	''' </summary>
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")> _
	Public Property CREATEDATE() As System.DateTime
		Get
			Return Me._CREATEDATE
		End Get
		Set(ByVal value As System.DateTime)
			' Compare uses ticks only, so values that differ only in Kind count as equal and the
			' stored Kind is kept.
			If (System.DateTime.Compare(Me._CREATEDATE, value)  _
						<> 0) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property

	<Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
	Public Property EDITUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set(ByVal value As System.Nullable(Of Guid))
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property

	<Column(Storage:="_EDITDATE", DbType:="DateTime")> _
	Public Property EDITDATE() As System.Nullable(Of DateTime)
		Get
			Return Me._EDITDATE
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			' The edit stamp may be NULL while the create stamp may not, so the two use different
			' comparisons.
			If (Me._EDITDATE.Equals(value) = false) Then
				Me._EDITDATE = value
			End If
		End Set
	End Property

End Class
