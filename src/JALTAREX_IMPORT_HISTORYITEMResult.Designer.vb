Option Strict Off
Option Explicit On

Public Class JALTAREX_IMPORT_HISTORYITEMResult
    
    Private _IMPORTHISTORYITEMACT_RECORDID As System.Nullable(Of System.Guid)
    
    Private _IMPORTHISTORYITEMDetails As String
    
    Private _IMPORTHISTORYITEMENTITYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORYITEM ACT_RECORDID", Storage:="_IMPORTHISTORYITEMACT_RECORDID", DbType:="UniqueIdentifier")>  _
    Public Property IMPORTHISTORYITEMACT_RECORDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._IMPORTHISTORYITEMACT_RECORDID
        End Get
        Set
            If (Me._IMPORTHISTORYITEMACT_RECORDID.Equals(value) = false) Then
                Me._IMPORTHISTORYITEMACT_RECORDID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORY ITEM Details", Storage:="_IMPORTHISTORYITEMDetails", DbType:="NVarChar(1024)")>  _
    Public Property IMPORTHISTORYITEMDetails() As String
        Get
            Return Me._IMPORTHISTORYITEMDetails
        End Get
        Set
            If (String.Equals(Me._IMPORTHISTORYITEMDetails, value) = false) Then
                Me._IMPORTHISTORYITEMDetails = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="IMPORT HISTORYITEM ENTITYID", Storage:="_IMPORTHISTORYITEMENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property IMPORTHISTORYITEMENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._IMPORTHISTORYITEMENTITYID
        End Get
        Set
            If (Me._IMPORTHISTORYITEMENTITYID.Equals(value) = false) Then
                Me._IMPORTHISTORYITEMENTITYID = value
            End If
        End Set
    End Property
End Class
