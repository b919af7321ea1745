' Maps rows of dbo.VWX_CALCCOLUMNINFO through LINQ to SQL, each row pairing a column of a named
' table (COLUMNID, COLUMNNAME, DISPLAYNAME, ACTDATATYPE) with a base column (BASECOLUMNID,
' BASECOLUMNNAME, BASEDISPLAYNAME, BASEDATATYPE), plus a TYPENUM and an optional CALCDEFINITION
' text. Unlike the report mappings, every column except CALCDEFINITION is declared NOT NULL, so
' the strings carry CanBeNull:=False and the ids and TYPENUM are plain value types. With no
' primary key declared, instances come back from queries but cannot be submitted as changes.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_CALCCOLUMNINFO")> _
Public Class VWX_CALCCOLUMNINFO
	Private _TABLENAME As String

	Private _TABLEDISPLAYNAME As String

	''' <summary>
	''' Guid and Byte fields have no Nothing state, so a NULL from the database cannot be loaded
	''' into them; the NOT NULL mapping on those columns must hold.
	''' </summary>
	Private _COLUMNID As Guid

	Private _COLUMNNAME As String

	Private _DISPLAYNAME As String

	Private _ACTDATATYPE As String

	''' <summary>
	''' TYPENUM is TinyInt read as Byte, so it holds only 0 to 255.
	''' </summary>
	Private _TYPENUM As Byte

	''' <summary>
	''' CALCDEFINITION is the one column without NOT NULL and without CanBeNull:=False, so it may be
	''' Nothing and readers must allow for that.
	''' </summary>
	Private _CALCDEFINITION As String

	Private _BASECOLUMNID As Guid

	Private _BASECOLUMNNAME As String

	Private _BASEDISPLAYNAME As String

	Private _BASEDATATYPE As String

	Public Sub New()
	End Sub

	''' <summary>
	''' CanBeNull:=False tells LINQ to SQL the column never holds NULL; the setter still accepts
	''' Nothing, so an instance built in code can break that rule.
	''' </summary>
	<Column(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)> _
	Public Property TABLENAME As String
		Get
			Return Me._TABLENAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._TABLENAME, value) = False Then
				Me._TABLENAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_TABLEDISPLAYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
	Public Property TABLEDISPLAYNAME As String
		Get
			Return Me._TABLEDISPLAYNAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._TABLEDISPLAYNAME, value) = False Then
				Me._TABLEDISPLAYNAME = value
			End If
		End Set
	End Property

	''' <summary>
	''' The UniqueIdentifier column maps to a non-nullable Guid, which matches its NOT NULL
	''' declaration.
	''' </summary>
	<Column(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property COLUMNID As Guid
		Get
			Return Me._COLUMNID
		End Get
		Set(ByVal value As Guid)
			' Guids compare by value, so assigning the same identifier again is skipped and any
			' differing Guid is stored.
			If Me._COLUMNID <> value Then
				Me._COLUMNID = value
			End If
		End Set
	End Property

	<Column(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
	Public Property COLUMNNAME As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._COLUMNNAME, value) = False Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=False)> _
	Public Property DISPLAYNAME As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._DISPLAYNAME, value) = False Then
				Me._DISPLAYNAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)> _
	Public Property ACTDATATYPE As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._ACTDATATYPE, value) = False Then
				Me._ACTDATATYPE = value
			End If
		End Set
	End Property

	<Column(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")> _
	Public Property TYPENUM As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set(ByVal value As Byte)
			' Byte is unsigned, so converting a negative Integer for this setter throws
			' OverflowException in the caller before the comparison runs.
			If Me._TYPENUM <> value Then
				Me._TYPENUM = value
			End If
		End Set
	End Property

	''' <summary>
	''' NVarChar(500) is the widest text column in this class; the setter does not check the length
	''' of the assigned text.
	''' </summary>
	<Column(Storage:="_CALCDEFINITION", DbType:="NVarChar(500)")> _
	Public Property CALCDEFINITION As String
		Get
			Return Me._CALCDEFINITION
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._CALCDEFINITION, value) = False Then
				Me._CALCDEFINITION = value
			End If
		End Set
	End Property

	''' <summary>
	''' BASECOLUMNID is a separate NOT NULL Guid from COLUMNID; nothing in this class links or
	''' compares the two.
	''' </summary>
	<Column(Storage:="_BASECOLUMNID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property BASECOLUMNID As Guid
		Get
			Return Me._BASECOLUMNID
		End Get
		Set(ByVal value As Guid)
			If Me._BASECOLUMNID <> value Then
				Me._BASECOLUMNID = value
			End If
		End Set
	End Property

	<Column(Storage:="_BASECOLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
	Public Property BASECOLUMNNAME As String
		Get
			Return Me._BASECOLUMNNAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._BASECOLUMNNAME, value) = False Then
				Me._BASECOLUMNNAME = value
			End If
		End Set
	End Property

	<Column(Storage:="_BASEDISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=False)> _
	Public Property BASEDISPLAYNAME As String
		Get
			Return Me._BASEDISPLAYNAME
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._BASEDISPLAYNAME, value) = False Then
				Me._BASEDISPLAYNAME = value
			End If
		End Set
	End Property

	''' <summary>
	''' Like ACTDATATYPE, the base data type is plain text of at most 32 characters in the database,
	''' stored here without validation.
	''' </summary>
	<Column(Storage:="_BASEDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)> _
	Public Property BASEDATATYPE As String
		Get
			Return Me._BASEDATATYPE
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._BASEDATATYPE, value) = False Then
				Me._BASEDATATYPE = value
			End If
		End Set
	End Property

End Class
