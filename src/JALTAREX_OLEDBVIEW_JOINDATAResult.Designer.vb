Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBVIEW_JOINDATAResult
    
    Private _OLEDBVIEWJOINDATAPARENT_VIEWNAME As String
    
    Private _OLEDBVIEWJOINDATAVIEWNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW JOINDATA PARENT_VIEWNAME", Storage:="_OLEDBVIEWJOINDATAPARENT_VIEWNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWJOINDATAPARENT_VIEWNAME() As String
        Get
            Return Me._OLEDBVIEWJOINDATAPARENT_VIEWNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWJOINDATAPARENT_VIEWNAME, value) = false) Then
                Me._OLEDBVIEWJOINDATAPARENT_VIEWNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW JOINDATA VIEWNAME", Storage:="_OLEDBVIEWJOINDATAVIEWNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWJOINDATAVIEWNAME() As String
        Get
            Return Me._OLEDBVIEWJOINDATAVIEWNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWJOINDATAVIEWNAME, value) = false) Then
                Me._OLEDBVIEWJOINDATAVIEWNAME = value
            End If
        End Set
    End Property
End Class
