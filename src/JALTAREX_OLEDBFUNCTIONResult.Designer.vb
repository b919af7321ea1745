Option Strict Off
Option Explicit On

Public Class JALTAREX_OLEDBFUNCTIONResult
    
    Private _OLEDBFUNCTIONFUNCTIONID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBFUNCTION FUNCTIONID", Storage:="_OLEDBFUNCTIONFUNCTIONID", DbType:="Int")>  _
    Public Property OLEDBFUNCTIONFUNCTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._OLEDBFUNCTIONFUNCTIONID
        End Get
        Set
            If (Me._OLEDBFUNCTIONFUNCTIONID.Equals(value) = false) Then
                Me._OLEDBFUNCTIONFUNCTIONID = value
            End If
        End Set
    End Property
End Class
