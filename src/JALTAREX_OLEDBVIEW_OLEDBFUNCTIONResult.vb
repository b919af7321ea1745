''' <summary>
''' Row shape for the JALTAREX_OLEDBVIEW_OLEDBFUNCTION result. Each property is tied to one result
''' column by its exact Name, spaces included.
''' </summary>
Public Class JALTAREX_OLEDBVIEW_OLEDBFUNCTIONResult

#Region "Fields"
    ''' <summary>
    ''' Starts as Nothing (HasValue False) and stays so when the column comes back NULL. When rows
    ''' are read, LINQ to SQL writes into this field directly, because the attribute's Storage names
    ''' it.
    ''' </summary>
    Private _OLEDBVIEWOLEDBFUNCTIONFUNCTIONID As System.Nullable(Of Integer)

    Private _OLEDBVIEWOLEDBFUNCTIONVIEWNAME As String

#End Region

Public Sub New()
End Sub

#Region "Properties"
    ''' <summary>
    ''' Storage must equal the backing field's name character for character. If either is renamed
    ''' without the other, the mapping breaks when rows are read. DbType Int matches the Integer
    ''' held inside the Nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW OLEDBFUNCTION FUNCTIONID", Storage:="_OLEDBVIEWOLEDBFUNCTIONFUNCTIONID", DbType:="Int")> _
    Public Property OLEDBVIEWOLEDBFUNCTIONFUNCTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._OLEDBVIEWOLEDBFUNCTIONFUNCTIONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal and Nothing against 5 as unequal.
            ' A real change is written; assigning an equal value writes nothing.
            If (Me._OLEDBVIEWOLEDBFUNCTIONFUNCTIONID.Equals(value) = False) Then
                Me._OLEDBVIEWOLEDBFUNCTIONFUNCTIONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OLEDBVIEW OLEDBFUNCTION VIEWNAME", Storage:="_OLEDBVIEWOLEDBFUNCTIONVIEWNAME", DbType:="NVarChar(64)")> _
    Public Property OLEDBVIEWOLEDBFUNCTIONVIEWNAME() As String
        Get
            Return Me._OLEDBVIEWOLEDBFUNCTIONVIEWNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OLEDBVIEWOLEDBFUNCTIONVIEWNAME, value) = False) Then
                Me._OLEDBVIEWOLEDBFUNCTIONVIEWNAME = value
            End If
        End Set
    End Property
#End Region
End Class
