Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions




Partial Public Class PRC_WF_RETRIEVE_ALL_INSTANCEDESCRIPTIONSResult
    
    Private _INSTANCESTATEID As System.Nullable(Of System.Guid)
    
    Private _STATUSNUM As System.Nullable(Of Integer)
    
    Private _ISBLOCKED As System.Nullable(Of Boolean)
    
    Private _INFO As String
    
    Private _NEXTTIMER As System.Nullable(Of System.DateTime)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier")>  _
    Public Property INSTANCESTATEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set
            If ((Me._INSTANCESTATEID.Equals(value) = false)  _
                        AndAlso (Me._INSTANCESTATEID.HasValue OrElse value.HasValue)) Then
                Me._INSTANCESTATEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="Int")>  _
    Public Property STATUSNUM() As System.Nullable(Of Integer)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM.Equals(value) = false)  _
                        AndAlso (Me._STATUSNUM.HasValue OrElse value.HasValue)) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISBLOCKED", DbType:="Bit")>  _
    Public Property ISBLOCKED() As System.Nullable(Of Boolean)
        Get
            Return Me._ISBLOCKED
        End Get
        Set
            If ((Me._ISBLOCKED.Equals(value) = false)  _
                        AndAlso (Me._ISBLOCKED.HasValue OrElse value.HasValue)) Then
                Me._ISBLOCKED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INFO", DbType:="NVarChar(MAX)")>  _
    Public Property INFO() As String
        Get
            Return Me._INFO
        End Get
        Set
            If (String.Equals(Me._INFO, value) = false) Then
                Me._INFO = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXTTIMER", DbType:="DateTime")>  _
    Public Property NEXTTIMER() As System.Nullable(Of System.DateTime)
        Get
            Return Me._NEXTTIMER
        End Get
        Set
            If ((Me._NEXTTIMER.Equals(value) = false)  _
                        AndAlso (Me._NEXTTIMER.HasValue OrElse value.HasValue)) Then
                Me._NEXTTIMER = value
            End If
        End Set
    End Property
End Class

Partial Public Class PRC_WF_RETRIEVE_EXPIREDTIMERIDSResult
    
    Private _INSTANCESTATEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier")>  _
    Public Property INSTANCESTATEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set
            If ((Me._INSTANCESTATEID.Equals(value) = false)  _
                        AndAlso (Me._INSTANCESTATEID.HasValue OrElse value.HasValue)) Then
                Me._INSTANCESTATEID = value
            End If
        End Set
    End Property
End Class

Partial Public Class PRC_WF_RETRIEVE_NONBLOCKING_INSTANCESTATEIDSResult
    
    Private _INSTANCESTATEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier")>  _
    Public Property INSTANCESTATEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set
            If ((Me._INSTANCESTATEID.Equals(value) = false)  _
                        AndAlso (Me._INSTANCESTATEID.HasValue OrElse value.HasValue)) Then
                Me._INSTANCESTATEID = value
            End If
        End Set
    End Property
End Class
