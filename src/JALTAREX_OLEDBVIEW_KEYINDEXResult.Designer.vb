Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBVIEW_KEYINDEXResult
    
    Private _OLEDBVIEWKEYINDEXKEYINDEXID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW KEYINDEX KEYINDEXID", Storage:="_OLEDBVIEWKEYINDEXKEYINDEXID", DbType:="UniqueIdentifier")>  _
    Public Property OLEDBVIEWKEYINDEXKEYINDEXID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OLEDBVIEWKEYINDEXKEYINDEXID
        End Get
        Set
            If (Me._OLEDBVIEWKEYINDEXKEYINDEXID.Equals(value) = false) Then
                Me._OLEDBVIEWKEYINDEXKEYINDEXID = value
            End If
        End Set
    End Property
End Class
