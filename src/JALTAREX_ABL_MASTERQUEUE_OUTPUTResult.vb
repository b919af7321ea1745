''' <summary>
''' Holds one nullable integer from the column named ABL MASTERQUEUE OUTPUT ROWID, filled by LINQ to
''' SQL through its private Storage field.
''' </summary>
Public Class JALTAREX_ABL_MASTERQUEUE_OUTPUTResult

    Private _ABLMASTERQUEUEOUTPUTROWID As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL MASTERQUEUE OUTPUT ROWID", Storage:="_ABLMASTERQUEUEOUTPUTROWID", DbType:="Int")>
    Public Property ABLMASTERQUEUEOUTPUTROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ABLMASTERQUEUEOUTPUTROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' With the field at 7, assigning 7 skips the store, while assigning Nothing stores it,
            ' because a Nullable holding 7 never equals one holding Nothing.
            If (Me._ABLMASTERQUEUEOUTPUTROWID.Equals(value) = false) Then
                Me._ABLMASTERQUEUEOUTPUTROWID = value
            End If
        End Set
    End Property
End Class
