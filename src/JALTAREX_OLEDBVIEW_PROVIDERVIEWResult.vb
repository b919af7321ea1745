''' <summary>
''' Row shape for the JALTAREX_OLEDBVIEW_PROVIDERVIEW result. Both columns are matched to the result
''' by their spaced Names.
''' </summary>
Public Class JALTAREX_OLEDBVIEW_PROVIDERVIEWResult

#Region "Fields"
    ''' <summary>
    ''' Begins as Nothing. Rows fill this field through the Storage name in its attribute, not
    ''' through the setter below.
    ''' </summary>
    Private _OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME As String

    Private _OLEDBVIEWPROVIDERVIEWVIEWNAME As String

#End Region

Public Sub New()
End Sub

#Region "Properties"
    ''' <summary>
    ''' NVarChar(64) describes the column width. The property itself does not check or trim length,
    ''' so a longer string set in code is kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW PROVIDERVIEW PROVIDER_VIEWNAME", Storage:="_OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME", DbType:="NVarChar(64)")> _
    Public Property OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME() As String
        Get
            Return Me._OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side. Nothing versus an empty string counts as a change, and so does a difference in
            ' letter case alone.
            If (String.Equals(Me._OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME, value) = False) Then
                Me._OLEDBVIEWPROVIDERVIEWPROVIDER_VIEWNAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW PROVIDERVIEW VIEWNAME", Storage:="_OLEDBVIEWPROVIDERVIEWVIEWNAME", DbType:="NVarChar(64)")> _
    Public Property OLEDBVIEWPROVIDERVIEWVIEWNAME() As String
        Get
            Return Me._OLEDBVIEWPROVIDERVIEWVIEWNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OLEDBVIEWPROVIDERVIEWVIEWNAME, value) = False) Then
                Me._OLEDBVIEWPROVIDERVIEWVIEWNAME = value
            End If
        End Set
    End Property
#End Region
End Class
