' Maps a row of dbo.SYNC_DBMAP_SESSION for LINQ to SQL, carrying two required SmallInt ids,
' optional map and session numbers, member and row counts, a timestamp, and two XML columns held
' as XElement. Each setter stores a value only when it differs from the current one and does
' nothing else. No column is a primary key, so LINQ to SQL returns instances from queries but
' refuses to insert, update or delete them.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Timers
Imports System.Xml.Linq

<Table(Name:="dbo.SYNC_DBMAP_SESSION")>  _
Public Class SYNC_DBMAP_SESSION
	
	Private _PUBDBID As Short
	
	Private _SUBDBID As Short
	
	Private _SYNCDBMAPID As System.Nullable(Of Short)
	
	Private _SESSIONID As System.Nullable(Of Integer)
	
	''' <summary>
	''' The XML column is held as a reference type, with Nothing standing for NULL. The setter keeps
	''' the very reference it is given, so later edits to that element by the caller show up here.
	''' </summary>
	Private _ATTACHMENT_ACCESS As XElement
	
	''' <summary>
	''' The counts are nullable Ints, and the class checks neither that they are non-negative nor
	''' that they agree with one another.
	''' </summary>
	Private _NUMBER_ACTIVE_MEMBERS As System.Nullable(Of Integer)
	
	Private _NUMBER_DELETED_MEMBERS As System.Nullable(Of Integer)
	
	Private _NUMBER_DELETED_ROWS As System.Nullable(Of Integer)
	
	Private _NUMBER_NEW_MEMBERS As System.Nullable(Of Integer)
	
	Private _NUMBER_NEW_ROWS As System.Nullable(Of Integer)
	
	Private _SESSION_DATE_TIME As System.Nullable(Of Date)
	
	Private _SYNC_USER As XElement
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_PUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property PUBDBID() As Short
		Get
			Return Me._PUBDBID
		End Get
		Set
			If ((Me._PUBDBID = value)  _
						= false) Then
				Me._PUBDBID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property SUBDBID() As Short
		Get
			Return Me._SUBDBID
		End Get
		Set
			If ((Me._SUBDBID = value)  _
						= false) Then
				Me._SUBDBID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
	Public Property SYNCDBMAPID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If (Me._SYNCDBMAPID.Equals(value) = false) Then
				Me._SYNCDBMAPID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SESSIONID", DbType:="Int")>  _
	Public Property SESSIONID() As System.Nullable(Of Integer)
		Get
			Return Me._SESSIONID
		End Get
		Set
			If (Me._SESSIONID.Equals(value) = false) Then
				Me._SESSIONID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never leaves this column out of optimistic concurrency checks, which is needed
	''' because SQL Server cannot compare xml values in a WHERE clause.
	''' </summary>
	<Column(Storage:="_ATTACHMENT_ACCESS", DbType:="Xml", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ATTACHMENT_ACCESS() As XElement
		Get
			Return Me._ATTACHMENT_ACCESS
		End Get
		Set
			' XElement does not override Equals, so Object.Equals here is reference equality. A
			' different XElement with identical content still replaces the field, while the same
			' instance, or Nothing over Nothing, does not.
			If (Object.Equals(Me._ATTACHMENT_ACCESS, value) = false) Then
				Me._ATTACHMENT_ACCESS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NUMBER_ACTIVE_MEMBERS", DbType:="Int")>  _
	Public Property NUMBER_ACTIVE_MEMBERS() As System.Nullable(Of Integer)
		Get
			Return Me._NUMBER_ACTIVE_MEMBERS
		End Get
		Set
			If (Me._NUMBER_ACTIVE_MEMBERS.Equals(value) = false) Then
				Me._NUMBER_ACTIVE_MEMBERS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NUMBER_DELETED_MEMBERS", DbType:="Int")>  _
	Public Property NUMBER_DELETED_MEMBERS() As System.Nullable(Of Integer)
		Get
			Return Me._NUMBER_DELETED_MEMBERS
		End Get
		Set
			If (Me._NUMBER_DELETED_MEMBERS.Equals(value) = false) Then
				Me._NUMBER_DELETED_MEMBERS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NUMBER_DELETED_ROWS", DbType:="Int")>  _
	Public Property NUMBER_DELETED_ROWS() As System.Nullable(Of Integer)
		Get
			Return Me._NUMBER_DELETED_ROWS
		End Get
		Set
			If (Me._NUMBER_DELETED_ROWS.Equals(value) = false) Then
				Me._NUMBER_DELETED_ROWS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NUMBER_NEW_MEMBERS", DbType:="Int")>  _
	Public Property NUMBER_NEW_MEMBERS() As System.Nullable(Of Integer)
		Get
			Return Me._NUMBER_NEW_MEMBERS
		End Get
		Set
			If (Me._NUMBER_NEW_MEMBERS.Equals(value) = false) Then
				Me._NUMBER_NEW_MEMBERS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NUMBER_NEW_ROWS", DbType:="Int")>  _
	Public Property NUMBER_NEW_ROWS() As System.Nullable(Of Integer)
		Get
			Return Me._NUMBER_NEW_ROWS
		End Get
		Set
			If (Me._NUMBER_NEW_ROWS.Equals(value) = false) Then
				Me._NUMBER_NEW_ROWS = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SESSION_DATE_TIME", DbType:="DateTime")>  _
	Public Property SESSION_DATE_TIME() As System.Nullable(Of Date)
		Get
			Return Me._SESSION_DATE_TIME
		End Get
		Set
			If (Me._SESSION_DATE_TIME.Equals(value) = false) Then
				Me._SESSION_DATE_TIME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' This column is mapped like ATTACHMENT_ACCESS: nullable xml, excluded from concurrency
	''' checks, and compared by reference in the setter.
	''' </summary>
	<Column(Storage:="_SYNC_USER", DbType:="Xml", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SYNC_USER() As XElement
		Get
			Return Me._SYNC_USER
		End Get
		Set
			If (Object.Equals(Me._SYNC_USER, value) = false) Then
				Me._SYNC_USER = value
			End If
		End Set
	End Property
End Class
