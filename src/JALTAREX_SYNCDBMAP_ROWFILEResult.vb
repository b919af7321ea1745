''' <summary>
''' Wraps one nullable Int ordinal per result row, filled by LINQ to SQL through the Storage field;
''' a NULL column leaves the property as Nothing, with HasValue False.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_ROWFILEResult

    Private _SYNCDBMAPROWFILEORDINAL As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWFILE ORDINAL", Storage:="_SYNCDBMAPROWFILEORDINAL", DbType:="Int")>  _
    Public Property SYNCDBMAPROWFILEORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPROWFILEORDINAL
        End Get
        Set
            If Not Me._SYNCDBMAPROWFILEORDINAL.Equals(value) Then
                Me._SYNCDBMAPROWFILEORDINAL = value
            End If
        End Set
    End Property
End Class
