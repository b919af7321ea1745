Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult
    
    Private _OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME As String
    
    Private _OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW KEYINDEX SYSCOLUMN COLUMNNAME", Storage:="_OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME() As String
        Get
            Return Me._OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME, value) = false) Then
                Me._OLEDBVIEWKEYINDEXSYSCOLUMNCOLUMNNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW KEYINDEX SYSCOLUMN KEYINDEXID", Storage:="_OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID", DbType:="UniqueIdentifier")>  _
    Public Property OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID
        End Get
        Set
            If (Me._OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID.Equals(value) = false) Then
                Me._OLEDBVIEWKEYINDEXSYSCOLUMNKEYINDEXID = value
            End If
        End Set
    End Property
End Class
