' Holds one LINQ to SQL result row with Guid ids, DateTime stamps, Bit flags, NVarChar strings,
' and SmallInt, TinyInt and Int numbers, all nullable. LINQ to SQL writes each column into the
' private field named by Storage. Setters assign only when the new value differs. String setters
' compare with String.Equals, which is ordinal, case-sensitive, and treats two Nothing values as
' equal. The NVarChar lengths in the attributes are not checked here, so longer strings can be
' held in memory.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No TableAttribute and no key, so instances come only from query materialization or plain
''' construction; LINQ to SQL does not track them.
''' </summary>
Public Class FNR_SYNCDBResult
    
    Private _SYNCDBGUID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' NVarChar columns map to String and come in as Nothing for NULL. Nothing and the empty string
    ''' are different values here.
    ''' </summary>
    Private _DATABASE_NAME As String
    
    Private _DATABASEID As System.Nullable(Of System.Guid)
    
    Private _DEVICE_SERIAL_NUMBER As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' SmallInt maps to Short, so EXPIRE_DAYS holds at most 32767. Adding it to a Date with AddDays
    ''' needs no cast, because Short widens to Double.
    ''' </summary>
    Private _EXPIRE_DAYS As System.Nullable(Of Short)
    
    Private _IS_EXPIRED As System.Nullable(Of Boolean)
    
    Private _IS_INCLUDE_ATTACHMENTS As System.Nullable(Of Boolean)
    
    Private _IS_SYNC_ATTACHMENTS As System.Nullable(Of Boolean)
    
    Private _IS_SYNC_SUPPLEMENTAL_FILES As System.Nullable(Of Boolean)
    
    Private _LAST_EDITED_BY As String
    
    Private _MAX_ATTACH_BYTES As System.Nullable(Of Integer)
    
    Private _ORIGINAL_CREATE_DATE As System.Nullable(Of Date)
    
    Private _PUB_SYNCDBGUID As System.Nullable(Of System.Guid)
    
    Private _RECORD_CREATOR As String
    
    Private _SERVER_NAME As String
    
    ''' <summary>
    ''' TinyInt maps to Byte, range 0 to 255. An Integer above 255 assigned from code overflows on
    ''' conversion instead of being stored.
    ''' </summary>
    Private _STATUSNUM As System.Nullable(Of Byte)
    
    Private _SYNC_SERVER_MACHINE_NAME As String
    
    ''' <summary>
    ''' Int column held as a nullable Integer. Nothing here limits it to a port range.
    ''' </summary>
    Private _SYNC_SERVER_PORT As System.Nullable(Of Integer)
    
    Private _SYNCSETID As System.Nullable(Of System.Guid)
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    Private _WEB_SERVER_ADDRESS As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' UniqueIdentifier maps to Nullable(Of Guid). Guid.Empty is a real value and stays distinct
    ''' from Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBGUID
        End Get
        Set
            If ((Me._SYNCDBGUID.Equals(value) = false)) Then
                Me._SYNCDBGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE.Equals(value) = false)) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID.Equals(value) = false)) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The NVarChar(196) length is metadata for LINQ to SQL only. A 300-character string assigned
    ''' from code is stored unchanged in this object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_NAME", DbType:="NVarChar(196)")>  _
    Public Property DATABASE_NAME() As String
        Get
            Return Me._DATABASE_NAME
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive. Stored "Db", new "DB": unequal, so the
            ' new value is stored. Stored Nothing, new "": unequal as well.
            If (String.Equals(Me._DATABASE_NAME, value) = false) Then
                Me._DATABASE_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASEID", DbType:="UniqueIdentifier")>  _
    Public Property DATABASEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._DATABASEID
        End Get
        Set
            If ((Me._DATABASEID.Equals(value) = false)) Then
                Me._DATABASEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(64) string. Like the other string columns, it is compared ordinally in its setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEVICE_SERIAL_NUMBER", DbType:="NVarChar(64)")>  _
    Public Property DEVICE_SERIAL_NUMBER() As String
        Get
            Return Me._DEVICE_SERIAL_NUMBER
        End Get
        Set
            If (String.Equals(Me._DEVICE_SERIAL_NUMBER, value) = false) Then
                Me._DEVICE_SERIAL_NUMBER = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If ((Me._EDIT_DATE.Equals(value) = false)) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If ((Me._EDITUSERID.Equals(value) = false)) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Short: Nothing for a NULL column, otherwise a value up to 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIRE_DAYS", DbType:="SmallInt")>  _
    Public Property EXPIRE_DAYS() As System.Nullable(Of Short)
        Get
            Return Me._EXPIRE_DAYS
        End Get
        Set
            If ((Me._EXPIRE_DAYS.Equals(value) = false)) Then
                Me._EXPIRE_DAYS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The four Bit flags in this class map to Nullable(Of Boolean). Each can be True, False or
    ''' Nothing, and GetValueOrDefault turns Nothing into False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_EXPIRED", DbType:="Bit")>  _
    Public Property IS_EXPIRED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_EXPIRED
        End Get
        Set
            If ((Me._IS_EXPIRED.Equals(value) = false)) Then
                Me._IS_EXPIRED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_INCLUDE_ATTACHMENTS", DbType:="Bit")>  _
    Public Property IS_INCLUDE_ATTACHMENTS() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_INCLUDE_ATTACHMENTS
        End Get
        Set
            If ((Me._IS_INCLUDE_ATTACHMENTS.Equals(value) = false)) Then
                Me._IS_INCLUDE_ATTACHMENTS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_SYNC_ATTACHMENTS", DbType:="Bit")>  _
    Public Property IS_SYNC_ATTACHMENTS() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_SYNC_ATTACHMENTS
        End Get
        Set
            If ((Me._IS_SYNC_ATTACHMENTS.Equals(value) = false)) Then
                Me._IS_SYNC_ATTACHMENTS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_SYNC_SUPPLEMENTAL_FILES", DbType:="Bit")>  _
    Public Property IS_SYNC_SUPPLEMENTAL_FILES() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_SYNC_SUPPLEMENTAL_FILES
        End Get
        Set
            If ((Me._IS_SYNC_SUPPLEMENTAL_FILES.Equals(value) = false)) Then
                Me._IS_SYNC_SUPPLEMENTAL_FILES = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(128). Trailing spaces count in the ordinal comparison, so "a " and "a" are
    ''' different values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int column held as a nullable Integer. The class sets no upper bound and does not reject
    ''' negative values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAX_ATTACH_BYTES", DbType:="Int")>  _
    Public Property MAX_ATTACH_BYTES() As System.Nullable(Of Integer)
        Get
            Return Me._MAX_ATTACH_BYTES
        End Get
        Set
            If ((Me._MAX_ATTACH_BYTES.Equals(value) = false)) Then
                Me._MAX_ATTACH_BYTES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINAL_CREATE_DATE", DbType:="DateTime")>  _
    Public Property ORIGINAL_CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ORIGINAL_CREATE_DATE
        End Get
        Set
            If ((Me._ORIGINAL_CREATE_DATE.Equals(value) = false)) Then
                Me._ORIGINAL_CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property PUB_SYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PUB_SYNCDBGUID
        End Get
        Set
            If ((Me._PUB_SYNCDBGUID.Equals(value) = false)) Then
                Me._PUB_SYNCDBGUID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(128) string, compared with String.Equals like the other string columns in this
    ''' class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVER_NAME", DbType:="NVarChar(64)")>  _
    Public Property SERVER_NAME() As String
        Get
            Return Me._SERVER_NAME
        End Get
        Set
            If (String.Equals(Me._SERVER_NAME, value) = false) Then
                Me._SERVER_NAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second TinyInt column, with the same 0 to 255 Byte range as TYPENUM.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
    Public Property STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM.Equals(value) = false)) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
    Public Property SYNC_SERVER_MACHINE_NAME() As String
        Get
            Return Me._SYNC_SERVER_MACHINE_NAME
        End Get
        Set
            If (String.Equals(Me._SYNC_SERVER_MACHINE_NAME, value) = false) Then
                Me._SYNC_SERVER_MACHINE_NAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Integer. Stored Nothing, new 0: stored. Stored 80, new 80: skipped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_PORT", DbType:="Int")>  _
    Public Property SYNC_SERVER_PORT() As System.Nullable(Of Integer)
        Get
            Return Me._SYNC_SERVER_PORT
        End Get
        Set
            If ((Me._SYNC_SERVER_PORT.Equals(value) = false)) Then
                Me._SYNC_SERVER_PORT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If ((Me._SYNCSETID.Equals(value) = false)) Then
                Me._SYNCSETID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt mapped to Nullable(Of Byte). The class attaches no meaning to particular values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
    Public Property TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM.Equals(value) = false)) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(256) string. The class does not parse or validate its content.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
    Public Property WEB_SERVER_ADDRESS() As String
        Get
            Return Me._WEB_SERVER_ADDRESS
        End Get
        Set
            ' Ordinal comparison, so a value differing only in letter case counts as a change and
            ' replaces the stored one.
            If (String.Equals(Me._WEB_SERVER_ADDRESS, value) = false) Then
                Me._WEB_SERVER_ADDRESS = value
            End If
        End Set
    End Property
End Class
