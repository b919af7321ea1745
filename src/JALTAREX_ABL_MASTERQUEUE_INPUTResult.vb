''' <summary>
''' Holds one nullable integer from the column named ABL MASTERQUEUE INPUT ROWID, which LINQ to SQL
''' writes straight into the private Storage field rather than through the setter.
''' </summary>
Public Class JALTAREX_ABL_MASTERQUEUE_INPUTResult

    Private _ABLMASTERQUEUEINPUTROWID As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL MASTERQUEUE INPUT ROWID", Storage:="_ABLMASTERQUEUEINPUTROWID", DbType:="Int")>
    Public Property ABLMASTERQUEUEINPUTROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ABLMASTERQUEUEINPUTROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ABLMASTERQUEUEINPUTROWID.Equals(value) = false) Then
                Me._ABLMASTERQUEUEINPUTROWID = value
            End If
        End Set
    End Property
End Class
