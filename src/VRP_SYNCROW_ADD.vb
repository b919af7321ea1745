' Maps each row of dbo.VRP_SYNCROW_ADD to an object for LINQ to SQL. Query results fill the
' private fields through each Storage setting, so the property setters matter only for values the
' application assigns itself. Each setter stores a value only when it differs from the current
' one.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column is marked IsPrimaryKey, so LINQ to SQL allows reading this type but rejects inserts,
''' updates and deletes of it.
''' </summary>
<Table(Name:="dbo.VRP_SYNCROW_ADD")> _
Public Class VRP_SYNCROW_ADD

  Private _ACTIONDATE As Date

  Private _SYNCROWID As Integer

  Private _ORIGIN_SYNCDBID As Short

  Private _TABLENAME As String

  Private _TABLEDISPLAY As String

  ''' <summary>
  ''' ROWID1 is a non-nullable Guid and matches a NOT NULL column, while ROWID2 and ROWID3 may be
  ''' NULL and start as Nothing.
  ''' </summary>
  Private _ROWID1 As System.Guid

  Private _ROWID2 As System.Nullable(Of System.Guid)

  Private _ROWID3 As System.Nullable(Of System.Guid)

  Private _ACCESSORID As System.Nullable(Of System.Guid)

  Private _UserName As String

  Public Sub New()
    MyBase.New
  End Sub

  <Column(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
  Public Property ACTIONDATE() As Date
    Get
      Return Me._ACTIONDATE
    End Get
    Set
      ' Date = compares ticks and ignores Kind, so assigning the same moment with another Kind
      ' leaves both the stored value and its Kind untouched.
      If ((Me._ACTIONDATE = value)  _
                  = false) Then
        Me._ACTIONDATE = value
      End If
    End Set
  End Property

  <Column(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
  Public Property SYNCROWID() As Integer
    Get
      Return Me._SYNCROWID
    End Get
    Set
      If ((Me._SYNCROWID = value)  _
                  = false) Then
        Me._SYNCROWID = value
      End If
    End Set
  End Property

  <Column(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
  Public Property ORIGIN_SYNCDBID() As Short
    Get
      Return Me._ORIGIN_SYNCDBID
    End Get
    Set
      If ((Me._ORIGIN_SYNCDBID = value)  _
                  = false) Then
        Me._ORIGIN_SYNCDBID = value
      End If
    End Set
  End Property

  <Column(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
  Public Property TABLENAME() As String
    Get
      Return Me._TABLENAME
    End Get
    Set
      ' The shared String.Equals is ordinal and null-safe. Nothing against Nothing skips the
      ' write, while a case-only change such as Contact to CONTACT is stored. The 32-character
      ' limit from DbType is not checked here.
      If ((String.Equals(Me._TABLENAME, value) = false)  _
                  = true) Then
        Me._TABLENAME = value
      End If
    End Set
  End Property

  <Column(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
  Public Property TABLEDISPLAY() As String
    Get
      Return Me._TABLEDISPLAY
    End Get
    Set
      If ((String.Equals(Me._TABLEDISPLAY, value) = false)  _
                  = true) Then
        Me._TABLEDISPLAY = value
      End If
    End Set
  End Property

  <Column(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
  Public Property ROWID1() As System.Guid
    Get
      Return Me._ROWID1
    End Get
    Set
      If ((Me._ROWID1 = value)  _
                  = false) Then
        Me._ROWID1 = value
      End If
    End Set
  End Property

  <Column(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
  Public Property ROWID2() As System.Nullable(Of System.Guid)
    Get
      Return Me._ROWID2
    End Get
    Set
      If ((Me._ROWID2.Equals(value) = false)  _
                  = true) Then
        Me._ROWID2 = value
      End If
    End Set
  End Property

  <Column(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
  Public Property ROWID3() As System.Nullable(Of System.Guid)
    Get
      Return Me._ROWID3
    End Get
    Set
      If ((Me._ROWID3.Equals(value) = false)  _
                  = true) Then
        Me._ROWID3 = value
      End If
    End Set
  End Property

  <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
  Public Property ACCESSORID() As System.Nullable(Of System.Guid)
    Get
      Return Me._ACCESSORID
    End Get
    Set
      If ((Me._ACCESSORID.Equals(value) = false)  _
                  = true) Then
        Me._ACCESSORID = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Only this column sets Name, because its database name contains a space. The other columns omit
  ''' Name, so LINQ to SQL maps them by their member names.
  ''' </summary>
  <Column(Name:="User Name", Storage:="_UserName", DbType:="NVarChar(128)")>  _
  Public Property UserName() As String
    Get
      Return Me._UserName
    End Get
    Set
      If ((String.Equals(Me._UserName, value) = false)  _
                  = true) Then
        Me._UserName = value
      End If
    End Set
  End Property
End Class
