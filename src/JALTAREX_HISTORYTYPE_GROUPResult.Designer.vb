Option Strict Off
Option Explicit On

Public Class JALTAREX_HISTORYTYPE_GROUPResult
    
    Private _HISTORYTYPEGROUPHISTORYTYPEGROUPGUID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE GROUP HISTORYTYPEGROUPGUID", Storage:="_HISTORYTYPEGROUPHISTORYTYPEGROUPGUID", DbType:="UniqueIdentifier")>  _
    Public Property HISTORYTYPEGROUPHISTORYTYPEGROUPGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYTYPEGROUPHISTORYTYPEGROUPGUID
        End Get
        Set
            If (Me._HISTORYTYPEGROUPHISTORYTYPEGROUPGUID.Equals(value) = false) Then
                Me._HISTORYTYPEGROUPHISTORYTYPEGROUPGUID = value
            End If
        End Set
    End Property
End Class
