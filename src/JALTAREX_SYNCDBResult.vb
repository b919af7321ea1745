''' <summary>
''' Holds one LINQ to SQL result row of twenty-five columns of mixed type: DateTime,
''' UniqueIdentifier, NVarChar of several lengths, SmallInt, TinyInt, Bit and Int. Each
''' ColumnAttribute ties a column name to a private field through its Storage argument; LINQ to SQL
''' fills that field when it builds the row, and the public property then reads and writes it. Value
''' columns use Nullable types so that NULL is held as Nothing, and string columns hold Nothing for
''' NULL. Every setter compares before it assigns and raises no notification, and no member checks
''' length, range or how one column relates to another.
''' </summary>
Public Class JALTAREX_SYNCDBResult

    ''' <summary>
    ''' Nullable(Of Date) lets a NULL datetime column be held as Nothing, kept apart from any real
    ''' date.
    ''' </summary>
    Private _SYNCDBCreateDate As System.Nullable(Of Date)

    Private _SYNCDBCREATEUSERID As System.Nullable(Of System.Guid)

    Private _SYNCDBDATABASEID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' String fields need no Nullable wrapper: a NULL NVarChar arrives as Nothing, which is not the
    ''' same as an empty string.
    ''' </summary>
    Private _SYNCDBDATABASENAME As String

    Private _SYNCDBDEVICE_SERIALNUM As String

    Private _SYNCDBEditDate As System.Nullable(Of Date)

    Private _SYNCDBEDITUSERID As System.Nullable(Of System.Guid)

    Private _SYNCDBExpireDays As System.Nullable(Of Short)

    Private _SYNCDBExpired As System.Nullable(Of Boolean)

    Private _SYNCDBIncludeAttachments As System.Nullable(Of Boolean)

    Private _SYNCDBLastEditedBy As String

    Private _SYNCDBMAXATTACHBYTES As System.Nullable(Of Integer)

    Private _SYNCDBOriginalCreateDate As System.Nullable(Of Date)

    Private _SYNCDBPUB_SYNCDBGUID As System.Nullable(Of System.Guid)

    Private _SYNCDBRecordCreator As String

    Private _SYNCDBSERVERNAME As String

    Private _SYNCDBSTATUSNUM As System.Nullable(Of Byte)

    Private _SYNCDBSyncAttachments As System.Nullable(Of Boolean)

    Private _SYNCDBSyncSupplementalFiles As System.Nullable(Of Boolean)

    Private _SYNCDBSYNC_SERVER_MACHINE_NAME As String

    Private _SYNCDBSYNC_SERVER_PORT As System.Nullable(Of Integer)

    Private _SYNCDBSYNCDBGUID As System.Nullable(Of System.Guid)

    Private _SYNCDBSYNCSETID As System.Nullable(Of System.Guid)

    Private _SYNCDBTYPENUM As System.Nullable(Of Byte)

    Private _SYNCDBWEB_SERVER_ADDRESS As String

    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create an instance before it writes
    ''' column values into the Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Several column names here contain spaces, such as SYNCDB Create Date, so the attribute
    ''' carries the exact text that the property name cannot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Create Date", Storage:="_SYNCDBCreateDate", DbType:="DateTime")>  _
    Public Property SYNCDBCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SYNCDBCreateDate
        End Get
        Set
            ' On an unset field, Nullable(Of Date).Equals returns whether the new value is also
            ' Nothing, so the first real date assigned is always stored.
            If Not Me._SYNCDBCreateDate.Equals(value) Then
                Me._SYNCDBCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier maps to Guid, and all six Guid columns in this class use the same Nullable
    ''' comparison in their setters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB CREATEUSERID", Storage:="_SYNCDBCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBCREATEUSERID
        End Get
        Set
            If Not Me._SYNCDBCREATEUSERID.Equals(value) Then
                Me._SYNCDBCREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DATABASEID", Storage:="_SYNCDBDATABASEID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBDATABASEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBDATABASEID
        End Get
        Set
            If Not Me._SYNCDBDATABASEID.Equals(value) Then
                Me._SYNCDBDATABASEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(196) records the column length, but the setter accepts strings of any length
    ''' without trimming them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DATABASENAME", Storage:="_SYNCDBDATABASENAME", DbType:="NVarChar(196)")>  _
    Public Property SYNCDBDATABASENAME() As String
        Get
            Return Me._SYNCDBDATABASENAME
        End Get
        Set
            ' Shared String.Equals is ordinal and case-sensitive: replacing "abc" with "ABC"
            ' stores the new text, and Nothing and "" also count as different.
            If Not String.Equals(Me._SYNCDBDATABASENAME, value) Then
                Me._SYNCDBDATABASENAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(64) holds up to 64 UTF-16 code units, and nothing here truncates or rejects a
    ''' longer value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DEVICE_SERIALNUM", Storage:="_SYNCDBDEVICE_SERIALNUM", DbType:="NVarChar(64)")>  _
    Public Property SYNCDBDEVICE_SERIALNUM() As String
        Get
            Return Me._SYNCDBDEVICE_SERIALNUM
        End Get
        Set
            If Not String.Equals(Me._SYNCDBDEVICE_SERIALNUM, value) Then
                Me._SYNCDBDEVICE_SERIALNUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Edit Date is a separate DateTime column from Create Date and Original Create Date, and
    ''' nothing in this class links or orders the three.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Edit Date", Storage:="_SYNCDBEditDate", DbType:="DateTime")>  _
    Public Property SYNCDBEditDate() As System.Nullable(Of Date)
        Get
            Return Me._SYNCDBEditDate
        End Get
        Set
            If Not Me._SYNCDBEditDate.Equals(value) Then
                Me._SYNCDBEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB EDITUSERID", Storage:="_SYNCDBEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBEDITUSERID
        End Get
        Set
            If Not Me._SYNCDBEDITUSERID.Equals(value) Then
                Me._SYNCDBEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, so Expire Days spans -32768 to 32767, and the class does not relate
    ''' it to the Expired flag.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Expire Days", Storage:="_SYNCDBExpireDays", DbType:="SmallInt")>  _
    Public Property SYNCDBExpireDays() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBExpireDays
        End Get
        Set
            If Not Me._SYNCDBExpireDays.Equals(value) Then
                Me._SYNCDBExpireDays = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), giving three states: True, False, and Nothing for NULL.
    ''' Reading Value while it is Nothing throws InvalidOperationException, so test HasValue first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Expired", Storage:="_SYNCDBExpired", DbType:="Bit")>  _
    Public Property SYNCDBExpired() As System.Nullable(Of Boolean)
        Get
            Return Me._SYNCDBExpired
        End Get
        Set
            If Not Me._SYNCDBExpired.Equals(value) Then
                Me._SYNCDBExpired = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Include Attachments and Sync Attachments are distinct Bit columns, each stored and compared
    ''' on its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Include Attachments", Storage:="_SYNCDBIncludeAttachments", DbType:="Bit")>  _
    Public Property SYNCDBIncludeAttachments() As System.Nullable(Of Boolean)
        Get
            Return Me._SYNCDBIncludeAttachments
        End Get
        Set
            If Not Me._SYNCDBIncludeAttachments.Equals(value) Then
                Me._SYNCDBIncludeAttachments = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) matches Record Creator's length, and neither text value is checked against the
    ''' Guid user id columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Last Edited By", Storage:="_SYNCDBLastEditedBy", DbType:="NVarChar(128)")>  _
    Public Property SYNCDBLastEditedBy() As String
        Get
            Return Me._SYNCDBLastEditedBy
        End Get
        Set
            If Not String.Equals(Me._SYNCDBLastEditedBy, value) Then
                Me._SYNCDBLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Integer, which caps MAXATTACHBYTES at 2147483647, just under 2 GiB; a NULL reads
    ''' as Nothing, which differs from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB MAXATTACHBYTES", Storage:="_SYNCDBMAXATTACHBYTES", DbType:="Int")>  _
    Public Property SYNCDBMAXATTACHBYTES() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAXATTACHBYTES
        End Get
        Set
            If Not Me._SYNCDBMAXATTACHBYTES.Equals(value) Then
                Me._SYNCDBMAXATTACHBYTES = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Original Create Date is mapped on its own, and the class never copies it to or from Create
    ''' Date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Original Create Date", Storage:="_SYNCDBOriginalCreateDate", DbType:="DateTime")>  _
    Public Property SYNCDBOriginalCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SYNCDBOriginalCreateDate
        End Get
        Set
            If Not Me._SYNCDBOriginalCreateDate.Equals(value) Then
                Me._SYNCDBOriginalCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PUB_SYNCDBGUID and SYNCDBGUID are separate UniqueIdentifier columns; equal values in both
    ''' are allowed, because no setter compares across properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB PUB_SYNCDBGUID", Storage:="_SYNCDBPUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBPUB_SYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBPUB_SYNCDBGUID
        End Get
        Set
            If Not Me._SYNCDBPUB_SYNCDBGUID.Equals(value) Then
                Me._SYNCDBPUB_SYNCDBGUID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Record Creator", Storage:="_SYNCDBRecordCreator", DbType:="NVarChar(128)")>  _
    Public Property SYNCDBRecordCreator() As String
        Get
            Return Me._SYNCDBRecordCreator
        End Get
        Set
            If Not String.Equals(Me._SYNCDBRecordCreator, value) Then
                Me._SYNCDBRecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SERVERNAME, SYNC_SERVER_MACHINE_NAME and WEB_SERVER_ADDRESS are three independent string
    ''' columns with lengths 64, 64 and 256.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SERVERNAME", Storage:="_SYNCDBSERVERNAME", DbType:="NVarChar(64)")>  _
    Public Property SYNCDBSERVERNAME() As String
        Get
            Return Me._SYNCDBSERVERNAME
        End Get
        Set
            If Not String.Equals(Me._SYNCDBSERVERNAME, value) Then
                Me._SYNCDBSERVERNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so STATUSNUM ranges from 0 to 255 with no negatives, and the number is
    ''' kept exactly as read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB STATUSNUM", Storage:="_SYNCDBSTATUSNUM", DbType:="TinyInt")>  _
    Public Property SYNCDBSTATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYNCDBSTATUSNUM
        End Get
        Set
            ' Nullable(Of Byte).Equals compares the numeric value: 3 against 3 skips the write,
            ' and 3 against Nothing stores Nothing.
            If Not Me._SYNCDBSTATUSNUM.Equals(value) Then
                Me._SYNCDBSTATUSNUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Sync Attachments", Storage:="_SYNCDBSyncAttachments", DbType:="Bit")>  _
    Public Property SYNCDBSyncAttachments() As System.Nullable(Of Boolean)
        Get
            Return Me._SYNCDBSyncAttachments
        End Get
        Set
            If Not Me._SYNCDBSyncAttachments.Equals(value) Then
                Me._SYNCDBSyncAttachments = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Sync Supplemental Files", Storage:="_SYNCDBSyncSupplementalFiles", DbType:="Bit")>  _
    Public Property SYNCDBSyncSupplementalFiles() As System.Nullable(Of Boolean)
        Get
            Return Me._SYNCDBSyncSupplementalFiles
        End Get
        Set
            If Not Me._SYNCDBSyncSupplementalFiles.Equals(value) Then
                Me._SYNCDBSyncSupplementalFiles = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNC_SERVER_MACHINE_NAME", Storage:="_SYNCDBSYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
    Public Property SYNCDBSYNC_SERVER_MACHINE_NAME() As String
        Get
            Return Me._SYNCDBSYNC_SERVER_MACHINE_NAME
        End Get
        Set
            If Not String.Equals(Me._SYNCDBSYNC_SERVER_MACHINE_NAME, value) Then
                Me._SYNCDBSYNC_SERVER_MACHINE_NAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer matches Int exactly, so every value the column returns round-trips, and the setter
    ''' applies no range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNC_SERVER_PORT", Storage:="_SYNCDBSYNC_SERVER_PORT", DbType:="Int")>  _
    Public Property SYNCDBSYNC_SERVER_PORT() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBSYNC_SERVER_PORT
        End Get
        Set
            If Not Me._SYNCDBSYNC_SERVER_PORT.Equals(value) Then
                Me._SYNCDBSYNC_SERVER_PORT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNCDBGUID", Storage:="_SYNCDBSYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBSYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBSYNCDBGUID
        End Get
        Set
            ' Two Nothing values are equal and skip the write, while an unset field against any
            ' Guid stores that Guid.
            If Not Me._SYNCDBSYNCDBGUID.Equals(value) Then
                Me._SYNCDBSYNCDBGUID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNCSETID", Storage:="_SYNCDBSYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBSYNCSETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBSYNCSETID
        End Get
        Set
            If Not Me._SYNCDBSYNCSETID.Equals(value) Then
                Me._SYNCDBSYNCSETID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TYPENUM is another TinyInt, 0 to 255, held as Nullable(Of Byte) just like STATUSNUM.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB TYPENUM", Storage:="_SYNCDBTYPENUM", DbType:="TinyInt")>  _
    Public Property SYNCDBTYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYNCDBTYPENUM
        End Get
        Set
            If Not Me._SYNCDBTYPENUM.Equals(value) Then
                Me._SYNCDBTYPENUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(256) is the widest string column in this class, and the value is kept as plain text
    ''' with no parsing or validation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB WEB_SERVER_ADDRESS", Storage:="_SYNCDBWEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
    Public Property SYNCDBWEB_SERVER_ADDRESS() As String
        Get
            Return Me._SYNCDBWEB_SERVER_ADDRESS
        End Get
        Set
            ' This uses the same ordinal String.Equals check as the other string setters, so
            ' assigning identical text again leaves the field as it is.
            If Not String.Equals(Me._SYNCDBWEB_SERVER_ADDRESS, value) Then
                Me._SYNCDBWEB_SERVER_ADDRESS = value
            End If
        End Set
    End Property
End Class
