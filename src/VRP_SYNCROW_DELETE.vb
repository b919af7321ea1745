' Maps each row of dbo.VRP_SYNCROW_DELETE to an object for LINQ to SQL. Compared with
' VRP_SYNCROW_ADD, ROWID1 is nullable here, and the row carries seven more nullable Guid columns
' plus a free-text ROWINFO column. LINQ to SQL fills the fields through each Storage setting. The
' property setters write only on a changed value and apply just to values the application assigns.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column is marked IsPrimaryKey, so this type is read-only to LINQ to SQL, and SubmitChanges
''' will not insert, update or delete rows through it.
''' </summary>
<Table(Name:="dbo.VRP_SYNCROW_DELETE")> _
Public Class VRP_SYNCROW_DELETE

  ''' <summary>
  ''' ACTIONDATE, SYNCROWID and ORIGIN_SYNCDBID are the only non-nullable value fields in this
  ''' class, and each holds its type's default until a query fills it.
  ''' </summary>
  Private _ACTIONDATE As Date

  Private _SYNCROWID As Integer

  Private _ORIGIN_SYNCDBID As Short

  Private _TABLENAME As String

  Private _TABLEDISPLAY As String

  ''' <summary>
  ''' This field is nullable, unlike ROWID1 in VRP_SYNCROW_ADD, so a row here may have all three
  ''' ROWID columns NULL.
  ''' </summary>
  Private _ROWID1 As System.Nullable(Of System.Guid)

  Private _ROWID2 As System.Nullable(Of System.Guid)

  Private _ROWID3 As System.Nullable(Of System.Guid)

  ''' <summary>
  ''' CONTACTID through OPPORTUNITYID are seven independent nullable Guid columns, and this class
  ''' sets no rule on how many of them a row fills.
  ''' </summary>
  Private _CONTACTID As System.Nullable(Of System.Guid)

  Private _GROUPID As System.Nullable(Of System.Guid)

  Private _COMPANYID As System.Nullable(Of System.Guid)

  Private _ACTIVITYID As System.Nullable(Of System.Guid)

  Private _NOTEID As System.Nullable(Of System.Guid)

  Private _HISTORYID As System.Nullable(Of System.Guid)

  Private _OPPORTUNITYID As System.Nullable(Of System.Guid)

  ''' <summary>
  ''' Optional text column whose NVarChar(512) limit exists only in the database; the property
  ''' accepts any length.
  ''' </summary>
  Private _ROWINFO As String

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
      ' Date equality ignores Kind. Stored 09:30 Local and value 09:30 Unspecified compare equal,
      ' so the assignment is skipped.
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
      ' String.Equals here is ordinal and case-sensitive. CanBeNull is false, so LINQ to SQL
      ' expects TABLENAME never to be Nothing, though the setter itself will accept Nothing.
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

  <Column(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
  Public Property ROWID1() As System.Nullable(Of System.Guid)
    Get
      Return Me._ROWID1
    End Get
    Set
      ' Nullable(Of Guid).Equals decides the write. Stored Nothing and value Nothing compare
      ' equal, so nothing changes; stored Nothing and a real Guid compare unequal, so the Guid is
      ' stored.
      If ((Me._ROWID1.Equals(value) = false)  _
                  = true) Then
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

  <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
  Public Property CONTACTID() As System.Nullable(Of System.Guid)
    Get
      Return Me._CONTACTID
    End Get
    Set
      If ((Me._CONTACTID.Equals(value) = false)  _
                  = true) Then
        Me._CONTACTID = value
      End If
    End Set
  End Property

  <Column(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
  Public Property GROUPID() As System.Nullable(Of System.Guid)
    Get
      Return Me._GROUPID
    End Get
    Set
      If ((Me._GROUPID.Equals(value) = false)  _
                  = true) Then
        Me._GROUPID = value
      End If
    End Set
  End Property

  <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
  Public Property COMPANYID() As System.Nullable(Of System.Guid)
    Get
      Return Me._COMPANYID
    End Get
    Set
      If ((Me._COMPANYID.Equals(value) = false)  _
                  = true) Then
        Me._COMPANYID = value
      End If
    End Set
  End Property

  <Column(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
  Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
    Get
      Return Me._ACTIVITYID
    End Get
    Set
      If ((Me._ACTIVITYID.Equals(value) = false)  _
                  = true) Then
        Me._ACTIVITYID = value
      End If
    End Set
  End Property

  <Column(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
  Public Property NOTEID() As System.Nullable(Of System.Guid)
    Get
      Return Me._NOTEID
    End Get
    Set
      If ((Me._NOTEID.Equals(value) = false)  _
                  = true) Then
        Me._NOTEID = value
      End If
    End Set
  End Property

  <Column(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
  Public Property HISTORYID() As System.Nullable(Of System.Guid)
    Get
      Return Me._HISTORYID
    End Get
    Set
      If ((Me._HISTORYID.Equals(value) = false)  _
                  = true) Then
        Me._HISTORYID = value
      End If
    End Set
  End Property

  <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
  Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
    Get
      Return Me._OPPORTUNITYID
    End Get
    Set
      ' Same Nullable(Of Guid) rule as the other id columns: an equal value, including Nothing
      ' over Nothing, leaves the field untouched.
      If ((Me._OPPORTUNITYID.Equals(value) = false)  _
                  = true) Then
        Me._OPPORTUNITYID = value
      End If
    End Set
  End Property

  <Column(Storage:="_ROWINFO", DbType:="NVarChar(512)")>  _
  Public Property ROWINFO() As String
    Get
      Return Me._ROWINFO
    End Get
    Set
      If ((String.Equals(Me._ROWINFO, value) = false)  _
                  = true) Then
        Me._ROWINFO = value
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

  <Column(Name:="User Name", Storage:="_UserName", DbType:="NVarChar(128)")>  _
  Public Property UserName() As String
    Get
      Return Me._UserName
    End Get
    Set
      ' The comparison is ordinal, so a user name that differs only by letter case counts as a
      ' change and is stored.
      If ((String.Equals(Me._UserName, value) = false)  _
                  = true) Then
        Me._UserName = value
      End If
    End Set
  End Property
End Class
