''' <summary>
''' Holds one nullable GUID from a UniqueIdentifier column, which LINQ to SQL writes into the
''' private Storage field when a row is read.
''' </summary>
Public Class JALTAREX_ACCESSOR_ACTIVITY_CLEAREDResult
    
    Private _ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY CLEARED ACCESSOR_ACTIVITY_CLEAREDID", Storage:="_ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set
            ' Guid equality compares all sixteen bytes, so only an identical GUID, or Nothing on
            ' both sides, skips the store.
            If (Me._ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = false) Then
                Me._ACCESSORACTIVITYCLEAREDACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property
End Class
