' Maps one row of the JALTAREX_SYNCROW_DELETE result set onto seventeen properties for LINQ to
' SQL. Each ColumnAttribute pairs a result column name with a private field through Storage. LINQ
' to SQL therefore writes that field directly while it builds a row, so the property setters are
' not on that path. Every setter follows one pattern: it compares the incoming value with the
' stored one and assigns only on a difference, with no notification or other side effect either
' way. No call order is required; a new instance holds Nothing in every field until it is filled.
Imports System.Data.Linq.Mapping


''' <summary>
''' Typed row for JALTAREX_SYNCROW_DELETE results. Each property maps one result column by the Name in
''' its ColumnAttribute. There is no TableAttribute, and every property type accepts Nothing, so any
''' column may come back empty.
''' </summary>
Public Class JALTAREX_SYNCROW_DELETEResult


    ''' <summary>
    ''' Short matches the SmallInt DbType, so this column's values fit from -32768 to 32767.
    ''' Widening the column means changing this field, the property type and the DbType together.
    ''' </summary>
    Private _SYNCROWDELETEACCESSORLUID As System.Nullable(Of Short)

    ''' <summary>
    ''' Nullable Date for a DateTime column. Nothing here stands for a NULL column value, not for a
    ''' default date.
    ''' </summary>
    Private _SYNCROWDELETEACTIONDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' The Guid fields map UniqueIdentifier columns. When a field is Nothing, reading its Value
    ''' throws InvalidOperationException, so callers test HasValue first.
    ''' </summary>
    Private _SYNCROWDELETEACTIVITYID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETECOMPANYID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETECONTACTID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEGROUPID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEHISTORYID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETENOTEID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEOPPORTUNITYID As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEORIGIN_SYNCDBID As System.Nullable(Of Short)

    ''' <summary>
    ''' ROWID1, ROWID2 and ROWID3 are three separate Guid columns. Each may be Nothing on its own,
    ''' and this class does not tie them to one another.
    ''' </summary>
    Private _SYNCROWDELETEROWID1 As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEROWID2 As System.Nullable(Of System.Guid)

    Private _SYNCROWDELETEROWID3 As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' ROWINFO is the only String field in this row. Its column is NVarChar(512), so values read
    ''' from it hold at most 512 characters.
    ''' </summary>
    Private _SYNCROWDELETEROWINFO As String

    ''' <summary>
    ''' Integer matches the Int DbType. SYNCROWID is the only 32-bit integer column in this row.
    ''' </summary>
    Private _SYNCROWDELETESYNCROWID As System.Nullable(Of Integer)

    Private _SYNCROWDELETETABLELUID As System.Nullable(Of Short)

    Private _SYNCROWDELETETYPEID As System.Nullable(Of System.Guid)


    ''' <summary>
    ''' LINQ to SQL creates result objects through a public parameterless constructor and then fills
    ''' the mapped fields, so this constructor must stay available.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' Name must equal the result column name exactly, spaces included, as in "SYNCROW DELETE
    ''' ACCESSORLUID". Storage must name an existing private field whose type matches the property,
    ''' so renaming a field without updating Storage breaks the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEACCESSORLUID", DbType:="SmallInt", Name:="SYNCROW DELETE ACCESSORLUID")> _
    Public Property SYNCROWDELETEACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWDELETEACCESSORLUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Nullable Equals treats two empty values as equal and an empty value and a filled
            ' value as different. For example, field Nothing and value Nothing gives True, so
            ' nothing is stored; field Nothing and value 5 gives False, so 5 is stored.
            If ((Me._SYNCROWDELETEACCESSORLUID.Equals(value) = False)) Then
                Me._SYNCROWDELETEACCESSORLUID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEACTIONDATE", DbType:="DateTime", Name:="SYNCROW DELETE ACTIONDATE")> _
    Public Property SYNCROWDELETEACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._SYNCROWDELETEACTIONDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If ((Me._SYNCROWDELETEACTIONDATE.Equals(value) = False)) Then
                Me._SYNCROWDELETEACTIONDATE = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEACTIVITYID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE ACTIVITYID")> _
    Public Property SYNCROWDELETEACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Guid values compare by content, so a Guid equal in all 16 bytes to the stored one
            ' counts as unchanged and is not reassigned.
            If ((Me._SYNCROWDELETEACTIVITYID.Equals(value) = False)) Then
                Me._SYNCROWDELETEACTIVITYID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETECOMPANYID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE COMPANYID")> _
    Public Property SYNCROWDELETECOMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETECOMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETECOMPANYID.Equals(value) = False)) Then
                Me._SYNCROWDELETECOMPANYID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETECONTACTID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE CONTACTID")> _
    Public Property SYNCROWDELETECONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETECONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETECONTACTID.Equals(value) = False)) Then
                Me._SYNCROWDELETECONTACTID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEGROUPID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE GROUPID")> _
    Public Property SYNCROWDELETEGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEGROUPID.Equals(value) = False)) Then
                Me._SYNCROWDELETEGROUPID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEHISTORYID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE HISTORYID")> _
    Public Property SYNCROWDELETEHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEHISTORYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEHISTORYID.Equals(value) = False)) Then
                Me._SYNCROWDELETEHISTORYID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETENOTEID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE NOTEID")> _
    Public Property SYNCROWDELETENOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETENOTEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETENOTEID.Equals(value) = False)) Then
                Me._SYNCROWDELETENOTEID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEOPPORTUNITYID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE OPPORTUNITYID")> _
    Public Property SYNCROWDELETEOPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEOPPORTUNITYID.Equals(value) = False)) Then
                Me._SYNCROWDELETEOPPORTUNITYID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' ORIGIN_SYNCDBID, ACCESSORLUID and TABLELUID are the three SmallInt columns of this row, all
    ''' held as Short.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEORIGIN_SYNCDBID", DbType:="SmallInt", Name:="SYNCROW DELETE ORIGIN_SYNCDBID")> _
    Public Property SYNCROWDELETEORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWDELETEORIGIN_SYNCDBID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If ((Me._SYNCROWDELETEORIGIN_SYNCDBID.Equals(value) = False)) Then
                Me._SYNCROWDELETEORIGIN_SYNCDBID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEROWID1", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE ROWID1")> _
    Public Property SYNCROWDELETEROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEROWID1
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEROWID1.Equals(value) = False)) Then
                Me._SYNCROWDELETEROWID1 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEROWID2", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE ROWID2")> _
    Public Property SYNCROWDELETEROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEROWID2
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEROWID2.Equals(value) = False)) Then
                Me._SYNCROWDELETEROWID2 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEROWID3", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE ROWID3")> _
    Public Property SYNCROWDELETEROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETEROWID3
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETEROWID3.Equals(value) = False)) Then
                Me._SYNCROWDELETEROWID3 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' NVarChar(512) only describes the column to LINQ to SQL. The property enforces no length, so
    ''' a longer string set from code is stored unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETEROWINFO", DbType:="NVarChar(512)", Name:="SYNCROW DELETE ROWINFO")> _
    Public Property SYNCROWDELETEROWINFO() As String
        Get
            Return Me._SYNCROWDELETEROWINFO
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, case
            ' included. Nothing against Nothing gives True, so no assignment happens; "abc"
            ' against "ABC" gives False, so the new value is stored.
            If (String.Equals(Me._SYNCROWDELETEROWINFO, value) = False) Then
                Me._SYNCROWDELETEROWINFO = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETESYNCROWID", DbType:="Int", Name:="SYNCROW DELETE SYNCROWID")> _
    Public Property SYNCROWDELETESYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWDELETESYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._SYNCROWDELETESYNCROWID.Equals(value) = False)) Then
                Me._SYNCROWDELETESYNCROWID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETETABLELUID", DbType:="SmallInt", Name:="SYNCROW DELETE TABLELUID")> _
    Public Property SYNCROWDELETETABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWDELETETABLELUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If ((Me._SYNCROWDELETETABLELUID.Equals(value) = False)) Then
                Me._SYNCROWDELETETABLELUID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' TYPEID is the last mapped column. Adding a column needs a new field, a property, and a
    ''' ColumnAttribute whose Storage names that field and whose Name matches the result set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWDELETETYPEID", DbType:="UniqueIdentifier", Name:="SYNCROW DELETE TYPEID")> _
    Public Property SYNCROWDELETETYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWDELETETYPEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWDELETETYPEID.Equals(value) = False)) Then
                Me._SYNCROWDELETETYPEID = value
            End If
        End Set
    End Property

End Class
