Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBFUNCTION_SYSCOLUMNResult
    
    Private _OLEDBFUNCTIONSYSCOLUMNCOLUMNID As System.Nullable(Of System.Guid)
    
    Private _OLEDBFUNCTIONSYSCOLUMNFUNCTIONID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBFUNCTION SYSCOLUMN COLUMNID", Storage:="_OLEDBFUNCTIONSYSCOLUMNCOLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property OLEDBFUNCTIONSYSCOLUMNCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OLEDBFUNCTIONSYSCOLUMNCOLUMNID
        End Get
        Set
            If (Me._OLEDBFUNCTIONSYSCOLUMNCOLUMNID.Equals(value) = false) Then
                Me._OLEDBFUNCTIONSYSCOLUMNCOLUMNID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBFUNCTION SYSCOLUMN FUNCTIONID", Storage:="_OLEDBFUNCTIONSYSCOLUMNFUNCTIONID", DbType:="Int")>  _
    Public Property OLEDBFUNCTIONSYSCOLUMNFUNCTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._OLEDBFUNCTIONSYSCOLUMNFUNCTIONID
        End Get
        Set
            If (Me._OLEDBFUNCTIONSYSCOLUMNFUNCTIONID.Equals(value) = false) Then
                Me._OLEDBFUNCTIONSYSCOLUMNFUNCTIONID = value
            End If
        End Set
    End Property
End Class
