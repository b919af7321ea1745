' Wraps one nullable DateTime column of a query result, mapped by its spaced name through
' ColumnAttribute. A NULL stays Nothing, and the setter writes only when the new value differs.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_WF_COMPLETEDSCOPEResult
    
    Private _WFCOMPLETEDSCOPEEDITDATE As System.Nullable(Of System.DateTime)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WF COMPLETEDSCOPE EDITDATE", Storage:="_WFCOMPLETEDSCOPEEDITDATE", DbType:="DateTime")>  _
    Public Property WFCOMPLETEDSCOPEEDITDATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._WFCOMPLETEDSCOPEEDITDATE
        End Get
        Set
            If (Me._WFCOMPLETEDSCOPEEDITDATE.Equals(value) = false) Then
                Me._WFCOMPLETEDSCOPEEDITDATE = value
            End If
        End Set
    End Property
End Class
