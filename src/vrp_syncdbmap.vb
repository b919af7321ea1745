' Maps rows of two database objects, dbo.VRP_SYNCDBMAP_SESSION and dbo.VRP_SYNCDBMAPINFO, onto
' plain classes that LINQ to SQL can fill from a DataContext query. Each Column attribute names a
' private backing field as Storage, so when rows are loaded the values go straight into the
' fields, and the property setters run only when application code assigns a value. The two classes
' share no state and never call each other; both start with the same three non-nullable SmallInt
' columns, followed by nullable Int, DateTime, Bit or Xml columns that read as Nothing when the
' database value is NULL. Setters store a value only when it differs from the current one and
' raise no change notifications.
Imports System.Data

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Xml
Imports System.Xml.Linq

''' <summary>
''' Entity for dbo.VRP_SYNCDBMAP_SESSION. No column carries IsPrimaryKey, and LINQ to SQL does not
''' track, insert, update or delete rows of a type mapped without a primary key, so instances are
''' for reading and SubmitChanges does not write back values changed through the setters. Every
''' column Name has a prefix, a space, then a field name; the property and field names are the same
''' text with the space removed.
''' </summary>
<Table(Name:="dbo.VRP_SYNCDBMAP_SESSION")> _
Public Class VRP_SYNCDBMAP_SESSION
    ''' <summary>
    ''' Backing store for a SmallInt NOT NULL column; as a plain Short it has no null state, so a
    ''' new instance starts at 0 and a NULL arriving from the database cannot be loaded into it.
    ''' </summary>
    Private _SYNCDBMAPPUBDBID As Short

    Private _SYNCDBMAPSUBDBID As Short

    Private _SYNCDBMAPSYNCDBMAPID As Short

    ''' <summary>
    ''' Holds the xml column as an XElement; Nothing stands for a database NULL, which the mapping
    ''' allows through CanBeNull.
    ''' </summary>
    Private _SYNCDBMAPSESSIONROWATTACHMENT_ACCESS As XElement

    ''' <summary>
    ''' The five NUM_ counters are Nullable(Of Integer) because their Int columns are not declared
    ''' NOT NULL, so a missing count reads as Nothing rather than 0.
    ''' </summary>
    Private _SYNCDBMAPSESSIONROWNUM_ACTIVE As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_DELETEDROW As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_NEWMEMBER As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_NEWROW As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing when the DateTime column is NULL.
    ''' </summary>
    Private _SYNCDBMAPSESSIONROWSESSION_DATETIME As System.Nullable(Of Date)

    Private _SYNCDBMAPSESSIONSESSIONID As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWSYNC_USER As XElement

    ''' <summary>
    ''' Separate from _SYNCDBMAPSYNCDBMAPID: this field maps a different column, SYNCDBMAP SESSION
    ''' SYNCDBMAPID, which may be NULL, so the two can hold different values, for example 3 here and
    ''' Nothing there.
    ''' </summary>
    Private _SYNCDBMAPSESSIONSYNCDBMAPID As System.Nullable(Of Short)


    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per row before
    ''' it writes the Storage fields.
    ''' </summary>
    Public Sub New()

        MyBase.New()

    End Sub


    ''' <summary>
    ''' SmallInt NOT NULL maps to Short, so values are limited to -32768 through 32767. The Storage
    ''' string must match the field name exactly or LINQ to SQL cannot resolve the mapping.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPPUBDBID", Name:="SYNCDBMAP PUBDBID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPPUBDBID() As Short

        Get

            Return Me._SYNCDBMAPPUBDBID

        End Get

        Set(ByVal value As Short)

            ' Plain value comparison: assigning the current value, such as 4 over 4, leaves the
            ' field untouched. With no change event to suppress, the check only skips a redundant
            ' write.
            If ((Me._SYNCDBMAPPUBDBID = value) = False) Then

                Me._SYNCDBMAPPUBDBID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSUBDBID", Name:="SYNCDBMAP SUBDBID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPSUBDBID() As Short

        Get

            Return Me._SYNCDBMAPSUBDBID

        End Get

        Set(ByVal value As Short)

            If ((Me._SYNCDBMAPSUBDBID = value) = False) Then

                Me._SYNCDBMAPSUBDBID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Both classes map a column with this same Name, each in its own table; matching values are
    ''' how rows of the two tables can be joined in a query.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSYNCDBMAPID", Name:="SYNCDBMAP SYNCDBMAPID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPSYNCDBMAPID() As Short

        Get

            Return Me._SYNCDBMAPSYNCDBMAPID

        End Get

        Set(ByVal value As Short)

            If ((Me._SYNCDBMAPSYNCDBMAPID = value) = False) Then

                Me._SYNCDBMAPSYNCDBMAPID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' SQL Server cannot compare xml values with =, so UpdateCheck.Never keeps this column out of
    ''' any optimistic-concurrency WHERE clause LINQ to SQL would otherwise build.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONROWATTACHMENT_ACCESS", Name:="SYNCDBMAP SESSIONROW ATTACHMENT_ACCESS", DbType:="Xml", CanBeNull:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property SYNCDBMAPSESSIONROWATTACHMENT_ACCESS() As XElement

        Get

            Return Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS

        End Get

        Set(ByVal value As XElement)

            ' Object.Equals returns True when both sides are Nothing and otherwise uses XElement's
            ' Equals, which compares references, so two separately parsed elements with identical
            ' markup count as different and the new reference replaces the old one.
            If (Object.Equals(Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS, value) = False) Then

                Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Int without NOT NULL maps to Nullable(Of Integer); the other NUM_ columns follow the same
    ''' pattern.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONROWNUM_ACTIVE", Name:="SYNCDBMAP SESSIONROW NUM_ACTIVE", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONROWNUM_ACTIVE() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONROWNUM_ACTIVE

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            ' Nullable.Equals treats two Nothing values as equal and a value as equal only to the
            ' same value, so going from Nothing to 0 counts as a change and stores 0, while 7 over
            ' 7 does nothing.
            If (Me._SYNCDBMAPSESSIONROWNUM_ACTIVE.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWNUM_ACTIVE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER", Name:="SYNCDBMAP SESSIONROW NUM_DELETEDMEMBER", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSESSIONROWNUM_DELETEDROW", Name:="SYNCDBMAP SESSIONROW NUM_DELETEDROW", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONROWNUM_DELETEDROW() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSESSIONROWNUM_NEWMEMBER", Name:="SYNCDBMAP SESSIONROW NUM_NEWMEMBER", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONROWNUM_NEWMEMBER() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSESSIONROWNUM_NEWROW", Name:="SYNCDBMAP SESSIONROW NUM_NEWROW", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONROWNUM_NEWROW() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONROWNUM_NEWROW

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPSESSIONROWNUM_NEWROW.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWNUM_NEWROW = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' DateTime column mapped to Nullable(Of Date) so that a NULL timestamp loads as Nothing
    ''' instead of a default Date.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONROWSESSION_DATETIME", Name:="SYNCDBMAP SESSIONROW SESSION_DATETIME", DbType:="DateTime")> _
    Public Property SYNCDBMAPSESSIONROWSESSION_DATETIME() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPSESSIONROWSESSION_DATETIME

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            ' Equality here compares the full tick count, so two times differing only by a
            ' fraction of a second count as different and the new one is stored.
            If (Me._SYNCDBMAPSESSIONROWSESSION_DATETIME.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONROWSESSION_DATETIME = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' This Name uses the SESSION prefix rather than SESSIONROW, as does
    ''' SYNCDBMAPSESSIONSYNCDBMAPID below.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONSESSIONID", Name:="SYNCDBMAP SESSION SESSIONID", DbType:="Int")> _
    Public Property SYNCDBMAPSESSIONSESSIONID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPSESSIONSESSIONID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPSESSIONSESSIONID.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONSESSIONID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Second xml column, mapped like ATTACHMENT_ACCESS: nullable, excluded from update checks, and
    ''' compared by reference in the setter.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONROWSYNC_USER", Name:="SYNCDBMAP SESSIONROW SYNC_USER", DbType:="Xml", CanBeNull:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property SYNCDBMAPSESSIONROWSYNC_USER() As XElement

        Get

            Return Me._SYNCDBMAPSESSIONROWSYNC_USER

        End Get

        Set(ByVal value As XElement)

            If (Object.Equals(Me._SYNCDBMAPSESSIONROWSYNC_USER, value) = False) Then

                Me._SYNCDBMAPSESSIONROWSYNC_USER = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' SmallInt without NOT NULL, hence Nullable(Of Short) here while SYNCDBMAPSYNCDBMAPID is a
    ''' plain Short.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPSESSIONSYNCDBMAPID", Name:="SYNCDBMAP SESSION SYNCDBMAPID", DbType:="SmallInt")> _
    Public Property SYNCDBMAPSESSIONSYNCDBMAPID() As System.Nullable(Of Short)

        Get

            Return Me._SYNCDBMAPSESSIONSYNCDBMAPID

        End Get

        Set(ByVal value As System.Nullable(Of Short))

            ' Nothing over Nothing is no change; 0 over Nothing is, so the field then holds 0.
            If (Me._SYNCDBMAPSESSIONSYNCDBMAPID.Equals(value) = False) Then

                Me._SYNCDBMAPSESSIONSYNCDBMAPID = value

            End If

        End Set

    End Property


End Class

''' <summary>
''' Entity for dbo.VRP_SYNCDBMAPINFO, laid out like VRP_SYNCDBMAP_SESSION: the same three SmallInt
''' NOT NULL columns come first, then nullable columns whose names start with SYNCDBMAPINFO. It too
''' has no IsPrimaryKey column, so LINQ to SQL only reads it, and no Association attribute links it
''' to the session class, so any join between them has to be written in the query.
''' </summary>
<Table(Name:="dbo.VRP_SYNCDBMAPINFO")> _
Public Class VRP_SYNCDBMAPINFO
    Private _SYNCDBMAPPUBDBID As Short

    Private _SYNCDBMAPSUBDBID As Short

    Private _SYNCDBMAPSYNCDBMAPID As Short

    ''' <summary>
    ''' Bit column mapped to Nullable(Of Boolean), giving three states: True, False, and Nothing for
    ''' NULL.
    ''' </summary>
    Private _SYNCDBMAPINFOISREPLAY As System.Nullable(Of Boolean)

    ''' <summary>
    ''' The Int and DateTime fields from here on are nullable for the same reason as in the session
    ''' class: none of their columns is declared NOT NULL.
    ''' </summary>
    Private _SYNCDBMAPINFOLAST_ADSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFOLAST_ATTEMPDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFOLAST_COMPLETEDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFOLAST_DELSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFOLAST_SESSIONID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFOLAST_SNAPSHOTDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFOLAST_SUCCESSDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFOLAST_SYNCSTATUS As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFOLAST_UPDRECVDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFOLAST_UPDSENDDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFONEXT_ADDSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFONEXT_DELSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFONEXT_UPDSENDDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFORECV_ADDSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFORECV_ATTEMPTDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFORECV_COMPLETEDATE As System.Nullable(Of Date)

    Private _SYNCDBMAPINFORECV_DELSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFORECV_RESULT As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFORECV_SESSIONID As System.Nullable(Of Integer)

    Private _SYNCDBMAPINFORECV_SUCCESSDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable counterpart to _SYNCDBMAPSYNCDBMAPID, mapped to its own column SYNCDBMAPINFO
    ''' SYNCDBMAPID; nothing in this class keeps the two in step.
    ''' </summary>
    Private _SYNCDBMAPINFOSYNCDBMAPID As System.Nullable(Of Short)


    ''' <summary>
    ''' Parameterless constructor required for LINQ to SQL to build an instance for each row.
    ''' </summary>
    Public Sub New()

        MyBase.New()

    End Sub


    ''' <summary>
    ''' Same Name and type as the first column of VRP_SYNCDBMAP_SESSION, but read from this class's
    ''' own table.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPPUBDBID", Name:="SYNCDBMAP PUBDBID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPPUBDBID() As Short

        Get

            Return Me._SYNCDBMAPPUBDBID

        End Get

        Set(ByVal value As Short)

            ' Assigning the value already held, such as 2 over 2, skips the write; nothing else
            ' happens either way.
            If ((Me._SYNCDBMAPPUBDBID = value) = False) Then

                Me._SYNCDBMAPPUBDBID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSUBDBID", Name:="SYNCDBMAP SUBDBID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPSUBDBID() As Short

        Get

            Return Me._SYNCDBMAPSUBDBID

        End Get

        Set(ByVal value As Short)

            If ((Me._SYNCDBMAPSUBDBID = value) = False) Then

                Me._SYNCDBMAPSUBDBID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPSYNCDBMAPID", Name:="SYNCDBMAP SYNCDBMAPID", DbType:="SmallInt NOT NULL")> _
    Public Property SYNCDBMAPSYNCDBMAPID() As Short

        Get

            Return Me._SYNCDBMAPSYNCDBMAPID

        End Get

        Set(ByVal value As Short)

            If ((Me._SYNCDBMAPSYNCDBMAPID = value) = False) Then

                Me._SYNCDBMAPSYNCDBMAPID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean) because the column is not declared NOT NULL.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOISREPLAY", Name:="SYNCDBMAPINFO ISREPLAY", DbType:="Bit")> _
    Public Property SYNCDBMAPINFOISREPLAY() As System.Nullable(Of Boolean)

        Get

            Return Me._SYNCDBMAPINFOISREPLAY

        End Get

        Set(ByVal value As System.Nullable(Of Boolean))

            ' Nothing, False and True are three distinct states here: setting False over Nothing
            ' counts as a change and stores False.
            If (Me._SYNCDBMAPINFOISREPLAY.Equals(value) = False) Then

                Me._SYNCDBMAPINFOISREPLAY = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' The LAST_ and NEXT_ Int columns are read as bare Integers; no code here relates one to
    ''' another or checks their order.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOLAST_ADSYNCROWID", Name:="SYNCDBMAPINFO LAST_ADSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_ADSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFOLAST_ADSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFOLAST_ADSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_ADSYNCROWID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Storage and Name must keep the exact spelling shown; a change to one without the other
    ''' breaks the mapping.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOLAST_ATTEMPDATE", Name:="SYNCDBMAPINFO LAST_ATTEMPDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_ATTEMPDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_ATTEMPDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_ATTEMPDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_ATTEMPDATE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_COMPLETEDATE", Name:="SYNCDBMAPINFO LAST_COMPLETEDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_COMPLETEDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_COMPLETEDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_COMPLETEDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_COMPLETEDATE = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Same Nullable(Of Integer) mapping as LAST_ADSYNCROWID, read from its own column.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOLAST_DELSYNCROWID", Name:="SYNCDBMAPINFO LAST_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_DELSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFOLAST_DELSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFOLAST_DELSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_DELSYNCROWID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_SESSIONID", Name:="SYNCDBMAPINFO LAST_SESSIONID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_SESSIONID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFOLAST_SESSIONID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFOLAST_SESSIONID.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_SESSIONID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_SNAPSHOTDATE", Name:="SYNCDBMAPINFO LAST_SNAPSHOTDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_SNAPSHOTDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_SNAPSHOTDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_SNAPSHOTDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_SNAPSHOTDATE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_SUCCESSDATE", Name:="SYNCDBMAPINFO LAST_SUCCESSDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_SUCCESSDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_SUCCESSDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_SUCCESSDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_SUCCESSDATE = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Stored as a bare Integer; no code here restricts it to particular values.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOLAST_SYNCSTATUS", Name:="SYNCDBMAPINFO LAST_SYNCSTATUS", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_SYNCSTATUS() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFOLAST_SYNCSTATUS

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            ' A status of Nothing and a status of 0 are different values, so assigning 0 over
            ' Nothing stores 0.
            If (Me._SYNCDBMAPINFOLAST_SYNCSTATUS.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_SYNCSTATUS = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_UPDRECVDATE", Name:="SYNCDBMAPINFO LAST_UPDRECVDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_UPDRECVDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_UPDRECVDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_UPDRECVDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_UPDRECVDATE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFOLAST_UPDSENDDATE", Name:="SYNCDBMAPINFO LAST_UPDSENDDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_UPDSENDDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFOLAST_UPDSENDDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFOLAST_UPDSENDDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFOLAST_UPDSENDDATE = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' The NEXT_ row ids have the same nullable Int mapping as the LAST_ ones; a NULL column loads
    ''' as Nothing.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFONEXT_ADDSYNCROWID", Name:="SYNCDBMAPINFO NEXT_ADDSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFONEXT_ADDSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFONEXT_ADDSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFONEXT_ADDSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFONEXT_ADDSYNCROWID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFONEXT_DELSYNCROWID", Name:="SYNCDBMAPINFO NEXT_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFONEXT_DELSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFONEXT_DELSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFONEXT_DELSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFONEXT_DELSYNCROWID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Nullable date; like every DateTime column here it loads as Nothing when the column is NULL.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFONEXT_UPDSENDDATE", Name:="SYNCDBMAPINFO NEXT_UPDSENDDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFONEXT_UPDSENDDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFONEXT_UPDSENDDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFONEXT_UPDSENDDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFONEXT_UPDSENDDATE = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' The RECV_ group mirrors the LAST_ group's types: Int columns become Nullable(Of Integer) and
    ''' DateTime columns Nullable(Of Date).
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFORECV_ADDSYNCROWID", Name:="SYNCDBMAPINFO RECV_ADDSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_ADDSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFORECV_ADDSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFORECV_ADDSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_ADDSYNCROWID = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFORECV_ATTEMPTDATE", Name:="SYNCDBMAPINFO RECV_ATTEMPTDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_ATTEMPTDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFORECV_ATTEMPTDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFORECV_ATTEMPTDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_ATTEMPTDATE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFORECV_COMPLETEDATE", Name:="SYNCDBMAPINFO RECV_COMPLETEDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_COMPLETEDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFORECV_COMPLETEDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFORECV_COMPLETEDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_COMPLETEDATE = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFORECV_DELSYNCROWID", Name:="SYNCDBMAPINFO RECV_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_DELSYNCROWID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFORECV_DELSYNCROWID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFORECV_DELSYNCROWID.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_DELSYNCROWID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Stored as a bare Integer like LAST_SYNCSTATUS, with no range check in the setter.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFORECV_RESULT", Name:="SYNCDBMAPINFO RECV_RESULT", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_RESULT() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFORECV_RESULT

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFORECV_RESULT.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_RESULT = value

            End If

        End Set

    End Property


    <Column(Storage:="_SYNCDBMAPINFORECV_SESSIONID", Name:="SYNCDBMAPINFO RECV_SESSIONID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_SESSIONID() As System.Nullable(Of Integer)

        Get

            Return Me._SYNCDBMAPINFORECV_SESSIONID

        End Get

        Set(ByVal value As System.Nullable(Of Integer))

            If (Me._SYNCDBMAPINFORECV_SESSIONID.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_SESSIONID = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' Last DateTime column of this class, mapped like the other RECV_ dates.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFORECV_SUCCESSDATE", Name:="SYNCDBMAPINFO RECV_SUCCESSDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_SUCCESSDATE() As System.Nullable(Of Date)

        Get

            Return Me._SYNCDBMAPINFORECV_SUCCESSDATE

        End Get

        Set(ByVal value As System.Nullable(Of Date))

            If (Me._SYNCDBMAPINFORECV_SUCCESSDATE.Equals(value) = False) Then

                Me._SYNCDBMAPINFORECV_SUCCESSDATE = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' SmallInt without NOT NULL, hence Nullable(Of Short), while SYNCDBMAPSYNCDBMAPID above is a
    ''' plain Short.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPINFOSYNCDBMAPID", Name:="SYNCDBMAPINFO SYNCDBMAPID", DbType:="SmallInt")> _
    Public Property SYNCDBMAPINFOSYNCDBMAPID() As System.Nullable(Of Short)

        Get

            Return Me._SYNCDBMAPINFOSYNCDBMAPID

        End Get

        Set(ByVal value As System.Nullable(Of Short))

            ' Nothing over Nothing is no change; a value such as 5 over Nothing is stored.
            If (Me._SYNCDBMAPINFOSYNCDBMAPID.Equals(value) = False) Then

                Me._SYNCDBMAPINFOSYNCDBMAPID = value

            End If

        End Set

    End Property


End Class
