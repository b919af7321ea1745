''' <summary>
''' Holds a pair of nullable GUIDs read through LINQ to SQL column mappings, one per
''' UniqueIdentifier column, with no other data. Either may be Nothing on its own, and the class
''' checks neither that they pair up nor that they are set.
''' </summary>
Public Class JALTAREX_ACCESSOR_PREFERENCEResult
    
    Private _ACCESSORPREFERENCEACCESSORID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORPREFERENCEPREFERENCEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR PREFERENCE ACCESSORID", Storage:="_ACCESSORPREFERENCEACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORPREFERENCEACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORPREFERENCEACCESSORID
        End Get
        Set
            If (Me._ACCESSORPREFERENCEACCESSORID.Equals(value) = false) Then
                Me._ACCESSORPREFERENCEACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR PREFERENCE PREFERENCEID", Storage:="_ACCESSORPREFERENCEPREFERENCEID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORPREFERENCEPREFERENCEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORPREFERENCEPREFERENCEID
        End Get
        Set
            ' Skips the store only when both sides are Nothing or hold the same GUID. Any other
            ' combination writes the new value.
            If (Me._ACCESSORPREFERENCEPREFERENCEID.Equals(value) = false) Then
                Me._ACCESSORPREFERENCEPREFERENCEID = value
            End If
        End Set
    End Property
End Class
