' Holds one NVarChar(64) text column from a LINQ to SQL result. The column is filled through its
' Storage field, and the setter stores only text that differs ordinally from the current value.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_OLEDBVIEWResult

    Private _VIEWNAME As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64)")> _
    Public Property VIEWNAME() As String
        Get
            Return Me._VIEWNAME
        End Get
        Set(value As String)
            If (String.Equals(Me._VIEWNAME, value) = False) Then
                Me._VIEWNAME = value
            End If
        End Set
    End Property
End Class
