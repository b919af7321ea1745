' Maps one row of a query result, whose column names put a space after "SYNCDBMAPINFO", onto a
' plain object that LINQ to SQL can fill. Each column is held in a nullable private field. The
' Column attribute on the matching property ties together the database column name, the field
' named in Storage and the SQL type. Because Storage names the field, LINQ to SQL writes into the
' fields directly when it builds a row, so the property setters run only when other code assigns
' values. The class has no Table attribute and raises no change events, so nothing here links an
' instance to a table for change tracking.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_SYNCDBMAPINFOResult

    ''' <summary>
    ''' Every backing field is Nullable, so a SQL NULL in any column arrives as Nothing instead of
    ''' failing conversion. Each field name must match its Storage string character for character,
    ''' or the mapping no longer resolves when rows are read.
    ''' </summary>
    Private _SYNCDBMAPINFOISREPLAY As Boolean?
    Private _SYNCDBMAPINFOLAST_ADSYNCROWID As Integer?
    Private _SYNCDBMAPINFOLAST_ATTEMPDATE As Date?
    Private _SYNCDBMAPINFOLAST_COMPLETEDATE As Date?
    Private _SYNCDBMAPINFOLAST_DELSYNCROWID As Integer?
    Private _SYNCDBMAPINFOLAST_SESSIONID As Integer?
    Private _SYNCDBMAPINFOLAST_SNAPSHOTDATE As Date?
    Private _SYNCDBMAPINFOLAST_SUCCESSDATE As Date?
    Private _SYNCDBMAPINFOLAST_SYNCSTATUS As Integer?
    Private _SYNCDBMAPINFOLAST_UPDRECVDATE As Date?
    Private _SYNCDBMAPINFOLAST_UPDSENDDATE As Date?
    Private _SYNCDBMAPINFONEXT_ADDSYNCROWID As Integer?
    Private _SYNCDBMAPINFONEXT_DELSYNCROWID As Integer?
    Private _SYNCDBMAPINFONEXT_UPDSENDDATE As Date?
    Private _SYNCDBMAPINFORECV_ADDSYNCROWID As Integer?
    Private _SYNCDBMAPINFORECV_ATTEMPTDATE As Date?
    Private _SYNCDBMAPINFORECV_COMPLETEDATE As Date?
    Private _SYNCDBMAPINFORECV_DELSYNCROWID As Integer?
    Private _SYNCDBMAPINFORECV_RESULT As Integer?
    Private _SYNCDBMAPINFORECV_SESSIONID As Integer?
    Private _SYNCDBMAPINFORECV_SUCCESSDATE As Date?
    ''' <summary>
    ''' This is the only field typed Short?. Its width follows the SmallInt column declared on its
    ''' property below, not Integer like the other row ids.
    ''' </summary>
    Private _SYNCDBMAPINFOSYNCDBMAPID As Short?

    ''' <summary>
    ''' LINQ to SQL needs a parameterless constructor to create an instance before filling its
    ''' fields. Nothing else runs here, so every field starts as Nothing until a row or a caller
    ''' sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The Name includes a space, so the result set must expose a column spelled exactly
    ''' "SYNCDBMAPINFO ISREPLAY". Renaming the property does not affect the mapping, but editing
    ''' Name or Storage changes which column or field is used. Bit maps to Boolean?, with NULL kept
    ''' as Nothing.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO ISREPLAY", Storage:="_SYNCDBMAPINFOISREPLAY", DbType:="Bit")> _
    Public Property SYNCDBMAPINFOISREPLAY() As Boolean?
        Get
            Return _SYNCDBMAPINFOISREPLAY
        End Get
        Set(ByVal value As Boolean?)
            ' Nullable Equals treats two Nothing values as equal and compares HasValue before the
            ' value. For example, Nothing against Nothing gives True and the write is skipped,
            ' while True against False gives False and the field takes False. With no event or
            ' dirty flag here, skipping only avoids a redundant write.
            If (_SYNCDBMAPINFOISREPLAY.Equals(value) = False) Then
                _SYNCDBMAPINFOISREPLAY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Integer?, which is 32 bits on both sides, so a stored value always fits without
    ''' overflow.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO LAST_ADSYNCROWID", Storage:="_SYNCDBMAPINFOLAST_ADSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_ADSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFOLAST_ADSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            ' Worked case of the same guard: with 5 stored, an incoming 7 makes Equals return
            ' False and the field becomes 7. An incoming 5 is skipped. An incoming Nothing also
            ' gives False, so clearing a value is always honoured.
            If (_SYNCDBMAPINFOLAST_ADSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_ADSYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to Date?, so code that reads any of these date properties must check HasValue
    ''' before using Value, which throws InvalidOperationException when the field is Nothing.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO LAST_ATTEMPDATE", Storage:="_SYNCDBMAPINFOLAST_ATTEMPDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_ATTEMPDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_ATTEMPDATE
        End Get
        Set(ByVal value As Date?)
            ' Date equality compares ticks only and ignores the Kind flag. Two times on the same
            ' day but a second apart count as different and the new one is stored, while the same
            ' instant with a different Kind is treated as unchanged and the old Kind stays.
            If (_SYNCDBMAPINFOLAST_ATTEMPDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_ATTEMPDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_COMPLETEDATE", Storage:="_SYNCDBMAPINFOLAST_COMPLETEDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_COMPLETEDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_COMPLETEDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFOLAST_COMPLETEDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_COMPLETEDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_DELSYNCROWID", Storage:="_SYNCDBMAPINFOLAST_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_DELSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFOLAST_DELSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFOLAST_DELSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_DELSYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every Int mapping in this class, the value is stored exactly as it comes, with no range
    ''' or sign check, so zero or negative ids pass through untouched.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO LAST_SESSIONID", Storage:="_SYNCDBMAPINFOLAST_SESSIONID", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_SESSIONID() As Integer?
        Get
            Return _SYNCDBMAPINFOLAST_SESSIONID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFOLAST_SESSIONID.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_SESSIONID = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_SNAPSHOTDATE", Storage:="_SYNCDBMAPINFOLAST_SNAPSHOTDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_SNAPSHOTDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_SNAPSHOTDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFOLAST_SNAPSHOTDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_SNAPSHOTDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_SUCCESSDATE", Storage:="_SYNCDBMAPINFOLAST_SUCCESSDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_SUCCESSDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_SUCCESSDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFOLAST_SUCCESSDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_SUCCESSDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The class gives no meaning or allowed set to this status number. Any Int, including values a
    ''' caller does not expect, is kept as is, so interpreting it is left to whoever reads the
    ''' property.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO LAST_SYNCSTATUS", Storage:="_SYNCDBMAPINFOLAST_SYNCSTATUS", DbType:="Int")> _
    Public Property SYNCDBMAPINFOLAST_SYNCSTATUS() As Integer?
        Get
            Return _SYNCDBMAPINFOLAST_SYNCSTATUS
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFOLAST_SYNCSTATUS.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_SYNCSTATUS = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_UPDRECVDATE", Storage:="_SYNCDBMAPINFOLAST_UPDRECVDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_UPDRECVDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_UPDRECVDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFOLAST_UPDRECVDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_UPDRECVDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO LAST_UPDSENDDATE", Storage:="_SYNCDBMAPINFOLAST_UPDSENDDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFOLAST_UPDSENDDATE() As Date?
        Get
            Return _SYNCDBMAPINFOLAST_UPDSENDDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFOLAST_UPDSENDDATE.Equals(value) = False) Then
                _SYNCDBMAPINFOLAST_UPDSENDDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage names a field that differs from the column Name only by the leading underscore and
    ''' the removed space. Every member follows that pattern, so a broken mapping can be found by
    ''' comparing the two strings.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO NEXT_ADDSYNCROWID", Storage:="_SYNCDBMAPINFONEXT_ADDSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFONEXT_ADDSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFONEXT_ADDSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFONEXT_ADDSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFONEXT_ADDSYNCROWID = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO NEXT_DELSYNCROWID", Storage:="_SYNCDBMAPINFONEXT_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFONEXT_DELSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFONEXT_DELSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFONEXT_DELSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFONEXT_DELSYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting this property from code changes only the object in memory. Without a Table mapping
    ''' or change notification, nothing here sends the new date back to the database.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO NEXT_UPDSENDDATE", Storage:="_SYNCDBMAPINFONEXT_UPDSENDDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFONEXT_UPDSENDDATE() As Date?
        Get
            Return _SYNCDBMAPINFONEXT_UPDSENDDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFONEXT_UPDSENDDATE.Equals(value) = False) Then
                _SYNCDBMAPINFONEXT_UPDSENDDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other Int columns, a NULL here arrives as Nothing rather than 0. Code that adds to
    ''' or compares these ids has to handle the empty case first; otherwise lifted arithmetic in
    ''' Visual Basic yields Nothing instead of a number.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO RECV_ADDSYNCROWID", Storage:="_SYNCDBMAPINFORECV_ADDSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_ADDSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFORECV_ADDSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFORECV_ADDSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_ADDSYNCROWID = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO RECV_ATTEMPTDATE", Storage:="_SYNCDBMAPINFORECV_ATTEMPTDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_ATTEMPTDATE() As Date?
        Get
            Return _SYNCDBMAPINFORECV_ATTEMPTDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFORECV_ATTEMPTDATE.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_ATTEMPTDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO RECV_COMPLETEDATE", Storage:="_SYNCDBMAPINFORECV_COMPLETEDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_COMPLETEDATE() As Date?
        Get
            Return _SYNCDBMAPINFORECV_COMPLETEDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFORECV_COMPLETEDATE.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_COMPLETEDATE = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO RECV_DELSYNCROWID", Storage:="_SYNCDBMAPINFORECV_DELSYNCROWID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_DELSYNCROWID() As Integer?
        Get
            Return _SYNCDBMAPINFORECV_DELSYNCROWID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFORECV_DELSYNCROWID.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_DELSYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the status above, this result code is an unconstrained Int. The setter accepts any
    ''' value, and the class defines no success or failure values.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO RECV_RESULT", Storage:="_SYNCDBMAPINFORECV_RESULT", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_RESULT() As Integer?
        Get
            Return _SYNCDBMAPINFORECV_RESULT
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFORECV_RESULT.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_RESULT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Session ids are read as Integer? with the same change guard, so assigning the id already
    ''' held causes no write.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO RECV_SESSIONID", Storage:="_SYNCDBMAPINFORECV_SESSIONID", DbType:="Int")> _
    Public Property SYNCDBMAPINFORECV_SESSIONID() As Integer?
        Get
            Return _SYNCDBMAPINFORECV_SESSIONID
        End Get
        Set(ByVal value As Integer?)
            If (_SYNCDBMAPINFORECV_SESSIONID.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_SESSIONID = value
            End If
        End Set
    End Property

    <Column(Name:="SYNCDBMAPINFO RECV_SUCCESSDATE", Storage:="_SYNCDBMAPINFORECV_SUCCESSDATE", DbType:="DateTime")> _
    Public Property SYNCDBMAPINFORECV_SUCCESSDATE() As Date?
        Get
            Return _SYNCDBMAPINFORECV_SUCCESSDATE
        End Get
        Set(ByVal value As Date?)
            If (_SYNCDBMAPINFORECV_SUCCESSDATE.Equals(value) = False) Then
                _SYNCDBMAPINFORECV_SUCCESSDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt spans -32768 to 32767, exactly the range of Short, so every value the column can
    ''' hold fits the field. A wider column type here would overflow on read.
    ''' </summary>
    <Column(Name:="SYNCDBMAPINFO SYNCDBMAPID", Storage:="_SYNCDBMAPINFOSYNCDBMAPID", DbType:="SmallInt")> _
    Public Property SYNCDBMAPINFOSYNCDBMAPID() As Short?
        Get
            Return _SYNCDBMAPINFOSYNCDBMAPID
        End Get
        Set(ByVal value As Short?)
            ' The incoming Short? is boxed for Equals, and an empty Nullable boxes to Nothing.
            ' Comparing Nothing with an empty field therefore gives True and skips the write, just
            ' as in the other setters.
            If (_SYNCDBMAPINFOSYNCDBMAPID.Equals(value) = False) Then
                _SYNCDBMAPINFOSYNCDBMAPID = value
            End If
        End Set
    End Property

End Class
