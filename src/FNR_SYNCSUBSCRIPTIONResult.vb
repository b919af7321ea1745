' Holds one row of the FNR_SYNCSUBSCRIPTION result for LINQ to SQL: four nullable Guid columns, a
' nullable date and two nullable TinyInt values. LINQ to SQL fills the private fields named by
' each Storage value when reading rows, so the setters run only when other code assigns a value.
' Each setter skips the write when the new value equals the old one, and none raises a change
' event.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCSUBSCRIPTIONResult
    
    Private _SYNCSETID As System.Nullable(Of System.Guid)
    
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
    Private _SUBSCRIBE_BY_DBGUID As System.Nullable(Of System.Guid)
    
    Private _SUBSCRIBE_BY_USERID As System.Nullable(Of System.Guid)
    
    Private _SUBSCRIBE_DATE As System.Nullable(Of Date)
    
    Private _SUBSCRIBE_SOURCENUM As System.Nullable(Of Byte)
    
    Private _SUBSCRIBE_STATUSNUM As System.Nullable(Of Byte)
    
    ''' <summary>
    ''' LINQ to SQL creates the instance through this parameterless constructor before filling its
    ''' storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCSETID
        End Get
        Set
            ' Nullable(Of Guid).Equals returns True for two Nothing values or two identical Guids,
            ' so only a real change is written.
            If (Me._SYNCSETID.Equals(value) = false) Then
                Me._SYNCSETID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SUBSCRIBE_BY_DBGUID and SUBSCRIBE_BY_USERID are separate nullable Guid columns, so either
    ''' can be NULL independently of the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_BY_DBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SUBSCRIBE_BY_DBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBSCRIBE_BY_DBGUID
        End Get
        Set
            If (Me._SUBSCRIBE_BY_DBGUID.Equals(value) = false) Then
                Me._SUBSCRIBE_BY_DBGUID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_BY_USERID", DbType:="UniqueIdentifier")>  _
    Public Property SUBSCRIBE_BY_USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBSCRIBE_BY_USERID
        End Get
        Set
            If (Me._SUBSCRIBE_BY_USERID.Equals(value) = false) Then
                Me._SUBSCRIBE_BY_USERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to a nullable Date, and the SQL DateTime type only holds values from the year
    ''' 1753 onward.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_DATE", DbType:="DateTime")>  _
    Public Property SUBSCRIBE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SUBSCRIBE_DATE
        End Get
        Set
            If (Me._SUBSCRIBE_DATE.Equals(value) = false) Then
                Me._SUBSCRIBE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so a non-null value ranges from 0 to 255; SUBSCRIBE_STATUSNUM below
    ''' has the same range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_SOURCENUM", DbType:="TinyInt")>  _
    Public Property SUBSCRIBE_SOURCENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SUBSCRIBE_SOURCENUM
        End Get
        Set
            If (Me._SUBSCRIBE_SOURCENUM.Equals(value) = false) Then
                Me._SUBSCRIBE_SOURCENUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_STATUSNUM", DbType:="TinyInt")>  _
    Public Property SUBSCRIBE_STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._SUBSCRIBE_STATUSNUM
        End Get
        Set
            ' Nullable Equals treats Nothing and 0 as different, so setting 0 over Nothing is
            ' written.
            If (Me._SUBSCRIBE_STATUSNUM.Equals(value) = false) Then
                Me._SUBSCRIBE_STATUSNUM = value
            End If
        End Set
    End Property
End Class
