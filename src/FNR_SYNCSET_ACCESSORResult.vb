' Holds one row of the FNR_SYNCSET_ACCESSOR result for LINQ to SQL: two Guid IDs plus creation
' date, creating user ID and a creator string, each nullable. Reading rows fills the Storage-named
' fields directly. The setters compare before writing and raise no notification.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCSET_ACCESSORResult
    
    Private _SYNCSETID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _RECORD_CREATOR As String
    
    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL instantiate the row before filling its
    ''' fields.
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
            ' Nullable Equals treats two empty Guids as equal, so assigning Nothing over Nothing
            ' writes nothing, while a new Guid over Nothing is stored.
            If (Me._SYNCSETID.Equals(value) = false) Then
                Me._SYNCSETID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If (Me._ACCESSORID.Equals(value) = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to a nullable Date, and the SQL DateTime type only accepts dates from the year
    ''' 1753 onward.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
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
            If (Me._CREATEUSERID.Equals(value) = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) caps the column at 128 characters; the property does not enforce that limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            ' Shared String.Equals allows Nothing on either side, so only an exact, case-sensitive
            ' match skips the write.
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
End Class
