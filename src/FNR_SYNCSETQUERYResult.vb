' Carries the single nullable UniqueIdentifier column of the FNR_SYNCSETQUERY result, which LINQ
' to SQL fills through its Storage field.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCSETQUERYResult
    
    Private _SYNCSETQUERYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETQUERYID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETQUERYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCSETQUERYID
        End Get
        Set
            ' Writes only when the Guid differs; Nothing over Nothing is skipped.
            If (Me._SYNCSETQUERYID.Equals(value) = false) Then
                Me._SYNCSETQUERYID = value
            End If
        End Set
    End Property
End Class
