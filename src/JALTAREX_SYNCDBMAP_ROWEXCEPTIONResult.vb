''' <summary>
''' Holds a single nullable Int ordinal read from one result row; the setter compares with
''' Nullable.Equals and writes only on a change, so assigning Nothing twice does nothing.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_ROWEXCEPTIONResult

    Private _SYNCDBMAPROWEXCEPTIONORDINAL As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWEXCEPTION ORDINAL", Storage:="_SYNCDBMAPROWEXCEPTIONORDINAL", DbType:="Int")>  _
    Public Property SYNCDBMAPROWEXCEPTIONORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPROWEXCEPTIONORDINAL
        End Get
        Set
            If Not Me._SYNCDBMAPROWEXCEPTIONORDINAL.Equals(value) Then
                Me._SYNCDBMAPROWEXCEPTIONORDINAL = value
            End If
        End Set
    End Property
End Class
