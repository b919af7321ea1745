' Maps each row of dbo.VWX_ENTITYRELATIONINFO to one object that carries two mirrored column
' groups, one prefixed FROM_ and one prefixed TO_, plus three nullable ASSOC columns. Each FROM_
' property has a TO_ counterpart with the same .NET type and the same DbType, so a mapping change
' on one side normally needs the same change on the other to keep them symmetric. LINQ to SQL
' fills the private fields named as Storage when it reads rows, and the setters store a value only
' when it differs from the current one, for use by other code. No member is marked IsPrimaryKey,
' so a DataContext does not track changes to these objects.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_ENTITYRELATIONINFO")> _
Public Class VWX_ENTITYRELATIONINFO
	
	''' <summary>
	''' LINQ to SQL loads this through Storage from a UniqueIdentifier NOT NULL column; it is
	''' Guid.Empty before that.
	''' </summary>
	Private _FROM_ENTITYID As System.Guid
	
	Private _FROM_ENTITYNAME As String
	
	Private _FROM_ENTITYDISPLAY As String
	
	Private _FROM_ENTITYTYPE As Byte
	
	''' <summary>
	''' Backed by VarChar(3) NOT NULL, so the database holds at most three non-Unicode characters
	''' here.
	''' </summary>
	Private _FROM_CARDINALITY As String
	
	Private _FROM_TABLEID As System.Guid
	
	Private _FROM_TABLENAME As String
	
	Private _FROM_TABLEDISPLAY As String
	
	''' <summary>
	''' Bit NOT NULL maps to a plain Boolean that is False before loading.
	''' </summary>
	Private _FROM_TABLEISCUSTOM As Boolean
	
	Private _TO_ENTITYID As System.Guid
	
	Private _TO_ENTITYNAME As String
	
	Private _TO_ENTITYDISPLAY As String
	
	Private _TO_ENTITYTYPE As Byte
	
	''' <summary>
	''' Same VarChar(3) NOT NULL rule as _FROM_CARDINALITY, for the TO_ side.
	''' </summary>
	Private _TO_CARDINALITY As String
	
	Private _TO_TABLEID As System.Guid
	
	Private _TO_TABLENAME As String
	
	Private _TO_TABLEDISPLAY As String
	
	Private _TO_TABLEISCUSTOM As Boolean
	
	''' <summary>
	''' This and the two ASSOC column fields below are the only nullable ones in the class, so each
	''' can be Nothing after a query.
	''' </summary>
	Private _ASSOC_TABLENAME As String
	
	Private _FROM_ASSOCCOLUMN As String
	
	Private _TO_ASSOCCOLUMN As String
	
	''' <summary>
	''' LINQ to SQL requires this parameterless constructor to create one object per row.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Storage points LINQ to SQL at the field, so query loading does not go through this setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property FROM_ENTITYID() As System.Guid
		Get
			Return Me._FROM_ENTITYID
		End Get
		Set
			' Guid equality compares the full value; an equal Guid skips the write.
			If ((Me._FROM_ENTITYID = value)  _
						= false) Then
				Me._FROM_ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_ENTITYNAME() As String
		Get
			Return Me._FROM_ENTITYNAME
		End Get
		Set
			' Shared String.Equals is ordinal and accepts Nothing on either side, so no null check
			' is needed before comparing.
			If (String.Equals(Me._FROM_ENTITYNAME, value) = false) Then
				Me._FROM_ENTITYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_ENTITYDISPLAY() As String
		Get
			Return Me._FROM_ENTITYDISPLAY
		End Get
		Set
			If (String.Equals(Me._FROM_ENTITYDISPLAY, value) = false) Then
				Me._FROM_ENTITYDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYTYPE", DbType:="TinyInt NOT NULL")>  _
	Public Property FROM_ENTITYTYPE() As Byte
		Get
			Return Me._FROM_ENTITYTYPE
		End Get
		Set
			' Example: current 1, value 1 makes the test False and nothing is written; value 2 is
			' stored.
			If ((Me._FROM_ENTITYTYPE = value)  _
						= false) Then
				Me._FROM_ENTITYTYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull:=false declares that the column never holds NULL; the three-character limit is not
	''' checked by the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_CARDINALITY", DbType:="VarChar(3) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_CARDINALITY() As String
		Get
			Return Me._FROM_CARDINALITY
		End Get
		Set
			If (String.Equals(Me._FROM_CARDINALITY, value) = false) Then
				Me._FROM_CARDINALITY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property FROM_TABLEID() As System.Guid
		Get
			Return Me._FROM_TABLEID
		End Get
		Set
			If ((Me._FROM_TABLEID = value)  _
						= false) Then
				Me._FROM_TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_TABLENAME() As String
		Get
			Return Me._FROM_TABLENAME
		End Get
		Set
			If (String.Equals(Me._FROM_TABLENAME, value) = false) Then
				Me._FROM_TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_TABLEDISPLAY() As String
		Get
			Return Me._FROM_TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._FROM_TABLEDISPLAY, value) = false) Then
				Me._FROM_TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_TABLEISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property FROM_TABLEISCUSTOM() As Boolean
		Get
			Return Me._FROM_TABLEISCUSTOM
		End Get
		Set
			' Boolean comparison follows the same inequality test as the other value-type setters.
			If ((Me._FROM_TABLEISCUSTOM = value)  _
						= false) Then
				Me._FROM_TABLEISCUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TO_ENTITYID() As System.Guid
		Get
			Return Me._TO_ENTITYID
		End Get
		Set
			' TO_ side Guid setter, identical in logic to FROM_ENTITYID.
			If ((Me._TO_ENTITYID = value)  _
						= false) Then
				Me._TO_ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_ENTITYNAME() As String
		Get
			Return Me._TO_ENTITYNAME
		End Get
		Set
			If (String.Equals(Me._TO_ENTITYNAME, value) = false) Then
				Me._TO_ENTITYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_ENTITYDISPLAY() As String
		Get
			Return Me._TO_ENTITYDISPLAY
		End Get
		Set
			If (String.Equals(Me._TO_ENTITYDISPLAY, value) = false) Then
				Me._TO_ENTITYDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYTYPE", DbType:="TinyInt NOT NULL")>  _
	Public Property TO_ENTITYTYPE() As Byte
		Get
			Return Me._TO_ENTITYTYPE
		End Get
		Set
			If ((Me._TO_ENTITYTYPE = value)  _
						= false) Then
				Me._TO_ENTITYTYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Mirrors FROM_CARDINALITY for the TO_ side, with the same VarChar(3) NOT NULL mapping.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_CARDINALITY", DbType:="VarChar(3) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_CARDINALITY() As String
		Get
			Return Me._TO_CARDINALITY
		End Get
		Set
			If (String.Equals(Me._TO_CARDINALITY, value) = false) Then
				Me._TO_CARDINALITY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TO_TABLEID() As System.Guid
		Get
			Return Me._TO_TABLEID
		End Get
		Set
			If ((Me._TO_TABLEID = value)  _
						= false) Then
				Me._TO_TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_TABLENAME() As String
		Get
			Return Me._TO_TABLENAME
		End Get
		Set
			If (String.Equals(Me._TO_TABLENAME, value) = false) Then
				Me._TO_TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_TABLEDISPLAY() As String
		Get
			Return Me._TO_TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._TO_TABLEDISPLAY, value) = false) Then
				Me._TO_TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_TABLEISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property TO_TABLEISCUSTOM() As Boolean
		Get
			Return Me._TO_TABLEISCUSTOM
		End Get
		Set
			If ((Me._TO_TABLEISCUSTOM = value)  _
						= false) Then
				Me._TO_TABLEISCUSTOM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Without CanBeNull:=false, LINQ to SQL treats this string column as nullable, matching the
	''' missing NOT NULL in DbType.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ASSOC_TABLENAME", DbType:="NVarChar(32)")>  _
	Public Property ASSOC_TABLENAME() As String
		Get
			Return Me._ASSOC_TABLENAME
		End Get
		Set
			' Example: current Nothing, value "X" gives False from String.Equals, so "X" is
			' stored.
			If (String.Equals(Me._ASSOC_TABLENAME, value) = false) Then
				Me._ASSOC_TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ASSOCCOLUMN", DbType:="NVarChar(32)")>  _
	Public Property FROM_ASSOCCOLUMN() As String
		Get
			Return Me._FROM_ASSOCCOLUMN
		End Get
		Set
			' Nothing assigned over Nothing compares equal and leaves the field as it is.
			If (String.Equals(Me._FROM_ASSOCCOLUMN, value) = false) Then
				Me._FROM_ASSOCCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ASSOCCOLUMN", DbType:="NVarChar(32)")>  _
	Public Property TO_ASSOCCOLUMN() As String
		Get
			Return Me._TO_ASSOCCOLUMN
		End Get
		Set
			' Last of the three nullable ASSOC setters, with the same ordinal comparison.
			If (String.Equals(Me._TO_ASSOCCOLUMN, value) = false) Then
				Me._TO_ASSOCCOLUMN = value
			End If
		End Set
	End Property
	
End Class
