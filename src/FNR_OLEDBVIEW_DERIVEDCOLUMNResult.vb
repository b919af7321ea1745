' Holds a LINQ to SQL result row of two NVarChar(64) text columns, each filled directly through
' the private field named as its Storage. The setters compare ordinally and case-sensitively and
' skip unchanged values.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_OLEDBVIEW_DERIVEDCOLUMNResult

    Private _VIEWNAME As String

    Private _COLUMNNAME As String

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
    ''' COLUMNNAME shares VIEWNAME's 64-character column limit, which the setter does not check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")> _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set(value As String)
            If (String.Equals(Me._COLUMNNAME, value) = False) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property
End Class
