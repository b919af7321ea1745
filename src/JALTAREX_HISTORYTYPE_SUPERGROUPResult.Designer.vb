Option Strict Off
Option Explicit On

Public Class JALTAREX_HISTORYTYPE_SUPERGROUPResult
    
    Private _HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE SUPERGROUP HISTORYTYPESUPERGROUPGUID", Storage:="_HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID", DbType:="UniqueIdentifier")>  _
    Public Property HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID
        End Get
        Set
            If (Me._HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID.Equals(value) = false) Then
                Me._HISTORYTYPESUPERGROUPHISTORYTYPESUPERGROUPGUID = value
            End If
        End Set
    End Property
End Class
