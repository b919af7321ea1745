Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBVIEWResult
    
    Private _OLEDBVIEWVIEWNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW VIEWNAME", Storage:="_OLEDBVIEWVIEWNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWVIEWNAME() As String
        Get
            Return Me._OLEDBVIEWVIEWNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWVIEWNAME, value) = false) Then
                Me._OLEDBVIEWVIEWNAME = value
            End If
        End Set
    End Property
End Class
