''' <summary>
''' Carries one result row of ten columns: a SESSIONID and a SYNCDBMAP id, a DateTime, five NUM_ Int
''' columns and two Xml columns. The scalar columns map to Nullable types and are compared with
''' Nullable.Equals, while the two Xml columns map to XElement references and are compared with
''' Object.Equals. LINQ to SQL fills the private fields named in each Storage argument, and callers
''' then read and write through the properties. No setter raises a change notification, so skipping
''' the assignment on equal values has no effect that callers can see.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_SESSIONResult

    ''' <summary>
    ''' XElement is a reference type, so this field starts as Nothing and stays Nothing when the Xml
    ''' column is NULL.
    ''' </summary>
    Private _SYNCDBMAPSESSIONROWATTACHMENT_ACCESS As XElement

    Private _SYNCDBMAPSESSIONROWNUM_ACTIVE As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_DELETEDROW As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_NEWMEMBER As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWNUM_NEWROW As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWSESSION_DATETIME As System.Nullable(Of Date)

    Private _SYNCDBMAPSESSIONSESSIONID As System.Nullable(Of Integer)

    Private _SYNCDBMAPSESSIONROWSYNC_USER As XElement

    Private _SYNCDBMAPSESSIONSYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' CanBeNull:=True marks the Xml column as allowing NULL, which a reference type cannot signal
    ''' through Nullable(Of T) the way the other columns here do.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW ATTACHMENT_ACCESS", Storage:="_SYNCDBMAPSESSIONROWATTACHMENT_ACCESS", DbType:="Xml", CanBeNull:=True)>  _
    Public Property SYNCDBMAPSESSIONROWATTACHMENT_ACCESS() As XElement
        Get
            Return Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS
        End Get
        Set
            ' Object.Equals returns True for the same instance or for two Nothing values and False
            ' when only one side is Nothing; otherwise it calls the current element's Equals, so
            ' the check never throws on an empty field.
            If Not Object.Equals(Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS, value) Then
                Me._SYNCDBMAPSESSIONROWATTACHMENT_ACCESS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Integer, covering the full signed 32-bit range, and a NULL column reads as
    ''' Nothing, which is kept apart from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW NUM_ACTIVE", Storage:="_SYNCDBMAPSESSIONROWNUM_ACTIVE", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONROWNUM_ACTIVE() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONROWNUM_ACTIVE
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWNUM_ACTIVE.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWNUM_ACTIVE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW NUM_DELETEDMEMBER", Storage:="_SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWNUM_DELETEDMEMBER = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW NUM_DELETEDROW", Storage:="_SYNCDBMAPSESSIONROWNUM_DELETEDROW", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONROWNUM_DELETEDROW() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWNUM_DELETEDROW = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW NUM_NEWMEMBER", Storage:="_SYNCDBMAPSESSIONROWNUM_NEWMEMBER", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONROWNUM_NEWMEMBER() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWNUM_NEWMEMBER = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW NUM_NEWROW", Storage:="_SYNCDBMAPSESSIONROWNUM_NEWROW", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONROWNUM_NEWROW() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONROWNUM_NEWROW
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWNUM_NEWROW.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWNUM_NEWROW = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to Date, and values read from an SQL Server datetime column carry its rounding
    ''' to roughly thirds of a millisecond step of about 3 ms.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW SESSION_DATETIME", Storage:="_SYNCDBMAPSESSIONROWSESSION_DATETIME", DbType:="DateTime")>  _
    Public Property SYNCDBMAPSESSIONROWSESSION_DATETIME() As System.Nullable(Of Date)
        Get
            Return Me._SYNCDBMAPSESSIONROWSESSION_DATETIME
        End Get
        Set
            ' DateTime equality compares ticks only, so two values with the same ticks but a
            ' different Kind count as equal and the stored Kind is kept.
            If Not Me._SYNCDBMAPSESSIONROWSESSION_DATETIME.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWSESSION_DATETIME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike most members here, this Name reads SESSION rather than SESSIONROW, and the string
    ''' must match the query's column text exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSION SESSIONID", Storage:="_SYNCDBMAPSESSIONSESSIONID", DbType:="Int")>  _
    Public Property SYNCDBMAPSESSIONSESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPSESSIONSESSIONID
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONSESSIONID.Equals(value) Then
                Me._SYNCDBMAPSESSIONSESSIONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW SYNC_USER", Storage:="_SYNCDBMAPSESSIONROWSYNC_USER", DbType:="Xml", CanBeNull:=True)>  _
    Public Property SYNCDBMAPSESSIONROWSYNC_USER() As XElement
        Get
            Return Me._SYNCDBMAPSESSIONROWSYNC_USER
        End Get
        Set
            ' XElement does not override Equals, so a new instance with identical XML text still
            ' counts as different and replaces the stored element.
            If Not Object.Equals(Me._SYNCDBMAPSESSIONROWSYNC_USER, value) Then
                Me._SYNCDBMAPSESSIONROWSYNC_USER = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSION SYNCDBMAPID", Storage:="_SYNCDBMAPSESSIONSYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPSESSIONSYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPSESSIONSYNCDBMAPID
        End Get
        Set
            ' A SmallInt value from -32768 to 32767 fits Short exactly; equal values, Nothing
            ' included, skip the write.
            If Not Me._SYNCDBMAPSESSIONSYNCDBMAPID.Equals(value) Then
                Me._SYNCDBMAPSESSIONSYNCDBMAPID = value
            End If
        End Set
    End Property
End Class
