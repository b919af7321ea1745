Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBVIEW_DERIVEDCOLUMNResult
    
    Private _OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME As String
    
    Private _OLEDBVIEWDERIVEDCOLUMNVIEWNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW DERIVEDCOLUMN COLUMNNAME", Storage:="_OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME() As String
        Get
            Return Me._OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME, value) = false) Then
                Me._OLEDBVIEWDERIVEDCOLUMNCOLUMNNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW DERIVEDCOLUMN VIEWNAME", Storage:="_OLEDBVIEWDERIVEDCOLUMNVIEWNAME", DbType:="NVarChar(64)")>  _
    Public Property OLEDBVIEWDERIVEDCOLUMNVIEWNAME() As String
        Get
            Return Me._OLEDBVIEWDERIVEDCOLUMNVIEWNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBVIEWDERIVEDCOLUMNVIEWNAME, value) = false) Then
                Me._OLEDBVIEWDERIVEDCOLUMNVIEWNAME = value
            End If
        End Set
    End Property
End Class
