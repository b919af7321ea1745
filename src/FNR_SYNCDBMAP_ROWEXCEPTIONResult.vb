' Holds one LINQ to SQL result row with a single nullable Int ordinal. It is filled through its
' Storage field, and the setter assigns only when the value changes.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYNCDBMAP_ROWEXCEPTIONResult
    
    Private _ORDINAL As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="Int")>  _
    Public Property ORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL.Equals(value) = false)) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property
End Class
