Option Strict Off
Option Explicit On

Public Class JALTAREX_IMPORT_HISTORYResult
    
    Private _IMPORTHISTORYCreateDate As System.Nullable(Of Date)
    
    Private _IMPORTHISTORYCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _IMPORTHISTORYDetails As String
    
    Private _IMPORTHISTORYIMPORT_HISTORYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORY Create Date", Storage:="_IMPORTHISTORYCreateDate", DbType:="DateTime")>  _
    Public Property IMPORTHISTORYCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._IMPORTHISTORYCreateDate
        End Get
        Set
            If (Me._IMPORTHISTORYCreateDate.Equals(value) = false) Then
                Me._IMPORTHISTORYCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORY CREATEUSERID", Storage:="_IMPORTHISTORYCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property IMPORTHISTORYCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._IMPORTHISTORYCREATEUSERID
        End Get
        Set
            If (Me._IMPORTHISTORYCREATEUSERID.Equals(value) = false) Then
                Me._IMPORTHISTORYCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORY Details", Storage:="_IMPORTHISTORYDetails", DbType:="NVarChar(MAX)")>  _
    Public Property IMPORTHISTORYDetails() As String
        Get
            Return Me._IMPORTHISTORYDetails
        End Get
        Set
            If (String.Equals(Me._IMPORTHISTORYDetails, value) = false) Then
                Me._IMPORTHISTORYDetails = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORY IMPORT_HISTORYID", Storage:="_IMPORTHISTORYIMPORT_HISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property IMPORTHISTORYIMPORT_HISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._IMPORTHISTORYIMPORT_HISTORYID
        End Get
        Set
            If (Me._IMPORTHISTORYIMPORT_HISTORYID.Equals(value) = false) Then
                Me._IMPORTHISTORYIMPORT_HISTORYID = value
            End If
        End Set
    End Property
End Class
