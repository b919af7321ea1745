' Maps each row of dbo.VRP_SYNCDBMAPINFO_HISTORY to one object for LINQ to SQL. The row has two
' required SmallInt columns and a long run of nullable Bit, Int, SmallInt and DateTime columns.
' When a query runs, LINQ to SQL writes straight into the private fields named by each Column
' attribute's Storage setting, so the property setters run only when application code assigns a
' value. Each setter stores the new value only if it differs from the current one, and does
' nothing else: it raises no notification and does no validation. The properties share no state
' beyond their own fields and can be read or set in any order.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column in this class is marked IsPrimaryKey, so LINQ to SQL treats the type as read-only. It
''' can be queried, but a DataContext refuses to insert, update or delete it through SubmitChanges.
''' Because of that, any property changes made here stay in memory only.
''' </summary>
<Table(Name:="dbo.VRP_SYNCDBMAPINFO_HISTORY")> _
Public Class VRP_SYNCDBMAPINFO_HISTORY

  ''' <summary>
  ''' Backs a required SmallInt column. A new instance holds 0 until a query fills it, and Short
  ''' limits it to -32768 through 32767, the same range as SmallInt.
  ''' </summary>
  Private _SYNCDBMAPPUBDBID As Short

  Private _SYNCDBMAPSUBDBID As Short

  ''' <summary>
  ''' Every field from here down is Nullable, so a database NULL comes back as Nothing. On a new
  ''' instance each of these fields starts as Nothing.
  ''' </summary>
  Private _SYNCDBMAPINFOHISTORYISREPLAY As System.Nullable(Of Boolean)

  Private _SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYLAST_RESULT As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYLAST_SESSIONID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYRECV_RESULT As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYRECV_SESSIONID As System.Nullable(Of Integer)

  Private _SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYRECV_UPDDATE As System.Nullable(Of Date)

  Private _SYNCDBMAPINFOHISTORYSYNCDBMAPID As System.Nullable(Of Short)

  ''' <summary>
  ''' LINQ to SQL needs this parameterless constructor to create each object before it fills the
  ''' Storage fields.
  ''' </summary>
  Public Sub New()
    MyBase.New
  End Sub

  ''' <summary>
  ''' The mapped column name contains a space, which LINQ to SQL quotes when it builds SQL; the
  ''' property name without the space is only the .NET side of the mapping. The two DbType pieces
  ''' are joined at compile time into the single string SmallInt NOT NULL.
  ''' </summary>
  <Column(Name:="SYNCDBMAP PUBDBID", Storage:="_SYNCDBMAPPUBDBID", DbType:="SmallInt NOT N"& _ 
    "ULL")>  _
  Public Property SYNCDBMAPPUBDBID() As Short
    Get
      Return Me._SYNCDBMAPPUBDBID
    End Get
    Set
      ' Plain = works here because Short is not nullable. For example, stored 3 and value 3 gives
      ' True, so the outer test is False and the field is left as it is.
      If ((Me._SYNCDBMAPPUBDBID = value)  _
                  = false) Then
        Me._SYNCDBMAPPUBDBID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAP SUBDBID", Storage:="_SYNCDBMAPSUBDBID", DbType:="SmallInt NOT N"& _ 
    "ULL")>  _
  Public Property SYNCDBMAPSUBDBID() As Short
    Get
      Return Me._SYNCDBMAPSUBDBID
    End Get
    Set
      ' Same compare-then-assign rule as SYNCDBMAPPUBDBID, so assigning an equal value is a no-op
      ' and callers may set it repeatedly without effect.
      If ((Me._SYNCDBMAPSUBDBID = value)  _
                  = false) Then
        Me._SYNCDBMAPSUBDBID = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Bit maps to Nullable(Of Boolean), which gives three states: True, False, and Nothing for a
  ''' database NULL.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY ISREPLAY", Storage:="_SYNCDBMAPINFOHISTORYISREPLAY"& _ 
    "", DbType:="Bit")>  _
  Public Property SYNCDBMAPINFOHISTORYISREPLAY() As System.Nullable(Of Boolean)
    Get
      Return Me._SYNCDBMAPINFOHISTORYISREPLAY
    End Get
    Set
      ' Nullable(Of T).Equals handles Nothing on both sides, so no separate null check is needed.
      ' Stored Nothing and value Nothing compare equal and nothing is written, while stored
      ' Nothing and value False compare unequal and False is stored. Testing against false and
      ' then against true only inverts the Equals result.
      If ((Me._SYNCDBMAPINFOHISTORYISREPLAY.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYISREPLAY = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "LAST_ADDSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' A DateTime column maps to Nullable(Of Date), so a NULL read from the database becomes Nothing
  ''' rather than some placeholder date.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_ATTEMPTDATE", Storage:="_SYNCDBMAPINFOHISTORYL"& _ 
    "AST_ATTEMPTDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE
    End Get
    Set
      ' Date equality compares ticks only and ignores Kind. Example: stored 10:00 Unspecified and
      ' value 10:00 Utc make Equals return True, so the assignment is skipped and the field keeps
      ' its earlier Kind.
      If ((Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_COMPLETEDATE", Storage:="_SYNCDBMAPINFOHISTOR"& _ 
    "YLAST_COMPLETEDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "LAST_DELSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' LAST_RESULT and RECV_RESULT are plain Int columns; this class gives their values no meaning
  ''' and checks no range.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_RESULT", Storage:="_SYNCDBMAPINFOHISTORYLAST_"& _ 
    "RESULT", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_RESULT() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_RESULT
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_RESULT.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_RESULT = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_SESSIONID", Storage:="_SYNCDBMAPINFOHISTORYLAS"& _ 
    "T_SESSIONID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_SESSIONID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_SNAPSHOTDATE", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "LAST_SNAPSHOTDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_SUCCESSDATE", Storage:="_SYNCDBMAPINFOHISTORYL"& _ 
    "AST_SUCCESSDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY LAST_UPDSENDDATE", Storage:="_SYNCDBMAPINFOHISTORYL"& _ 
    "AST_UPDSENDDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Although the name ends in ID, this column is nullable and not marked as a key, so LINQ to SQL
  ''' does not use it as the row identity.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY SYNCDBMAPINFO_HISTORYID", Storage:="_SYNCDBMAPINFOHI"& _ 
    "STORYSYNCDBMAPINFO_HISTORYID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' The NEXT_ properties share suffixes with LAST_ ones (ADDSYNCROWID, DELSYNCROWID, UPDSENDDATE)
  ''' but use independent fields, so setting one never changes the other.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY NEXT_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "NEXT_ADDSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY NEXT_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "NEXT_DELSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY NEXT_UPDSENDDATE", Storage:="_SYNCDBMAPINFOHISTORYN"& _ 
    "EXT_UPDSENDDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' The RECV_ group starts here and follows the same pattern as the LAST_ group: nullable Int ids
  ''' and results, and nullable DateTime dates, each with the same skip-if-equal setter.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "RECV_ADDSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_ATTEMPTDATE", Storage:="_SYNCDBMAPINFOHISTORYR"& _ 
    "ECV_ATTEMPTDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_COMPLETEDATE", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "RECV_COMPLETEDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORY"& _ 
    "RECV_DELSYNCROWID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_RESULT", Storage:="_SYNCDBMAPINFOHISTORYRECV_R"& _ 
    "ESULT", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_RESULT() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_RESULT
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_RESULT.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_RESULT = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_SESSIONID", Storage:="_SYNCDBMAPINFOHISTORYRECV"& _ 
    "_SESSIONID", DbType:="Int")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_SESSIONID() As System.Nullable(Of Integer)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID = value
      End If
    End Set
  End Property

  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_SUCCESSDATE", Storage:="_SYNCDBMAPINFOHISTORYR"& _ 
    "ECV_SUCCESSDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' RECV_UPDDATE has no LAST_ or NEXT_ property with the same suffix, since those groups use
  ''' UPDSENDDATE, so the groups do not line up one for one.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY RECV_UPDDATE", Storage:="_SYNCDBMAPINFOHISTORYRECV_"& _ 
    "UPDDATE", DbType:="DateTime")>  _
  Public Property SYNCDBMAPINFOHISTORYRECV_UPDDATE() As System.Nullable(Of Date)
    Get
      Return Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE
    End Get
    Set
      If ((Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Unlike SYNCDBMAPPUBDBID and SYNCDBMAPSUBDBID, this SmallInt column allows NULL, so its
  ''' property is Nullable(Of Short) rather than Short.
  ''' </summary>
  <Column(Name:="SYNCDBMAPINFO HISTORY SYNCDBMAPID", Storage:="_SYNCDBMAPINFOHISTORYSYNCDB"& _ 
    "MAPID", DbType:="SmallInt")>  _
  Public Property SYNCDBMAPINFOHISTORYSYNCDBMAPID() As System.Nullable(Of Short)
    Get
      Return Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID
    End Get
    Set
      ' Nullable(Of Short).Equals compares the wrapped values. Stored 7 and value 7 skip the
      ' write, while stored 7 and value Nothing replace the field with Nothing.
      If ((Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID.Equals(value) = false)  _
                  = true) Then
        Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID = value
      End If
    End Set
  End Property
End Class
