''' <summary>
''' Holds one nullable integer from the column named ABL MASTERQUEUE PREFILTER ROWID, mapped by LINQ
''' to SQL onto its private Storage field.
''' </summary>
Public Class JALTAREX_ABL_MASTERQUEUE_PREFILTERResult
    
    Private _ABLMASTERQUEUEPREFILTERROWID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL MASTERQUEUE PREFILTER ROWID", Storage:="_ABLMASTERQUEUEPREFILTERROWID", DbType:="Int")>  _
    Public Property ABLMASTERQUEUEPREFILTERROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ABLMASTERQUEUEPREFILTERROWID
        End Get
        Set
            ' Set has no parameter list, so the new value arrives in VB's implicit value
            ' parameter, typed as the property's Nullable(Of Integer).
            If (Me._ABLMASTERQUEUEPREFILTERROWID.Equals(value) = false) Then
                Me._ABLMASTERQUEUEPREFILTERROWID = value
            End If
        End Set
    End Property
End Class
