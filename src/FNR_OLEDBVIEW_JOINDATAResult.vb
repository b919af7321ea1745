' Holds a LINQ to SQL result row of two NVarChar(64) text columns, filled through their Storage
' fields. Each setter assigns only when the new text differs from the current value.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_OLEDBVIEW_JOINDATAResult

    Private _VIEWNAME As String

    Private _PARENT_VIEWNAME As String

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

    ''' <summary>
    ''' PARENT_VIEWNAME has the same type as VIEWNAME. Nothing here links it to another row or
    ''' checks that it differs from VIEWNAME.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENT_VIEWNAME", DbType:="NVarChar(64)")> _
    Public Property PARENT_VIEWNAME() As String
        Get
            Return Me._PARENT_VIEWNAME
        End Get
        Set(value As String)
            If (String.Equals(Me._PARENT_VIEWNAME, value) = False) Then
                Me._PARENT_VIEWNAME = value
            End If
        End Set
    End Property
End Class
