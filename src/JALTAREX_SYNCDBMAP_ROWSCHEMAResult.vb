''' <summary>
''' Represents one result row with an Int ordinal and a SmallInt SYNCDBMAP id, the same shape as the
''' ROWDATA row type but with different Name strings, so each type reads only columns carrying its
''' own names.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_ROWSCHEMAResult

    Private _SYNCDBMAPROWSCHEMAORDINAL As System.Nullable(Of Integer)

    Private _SYNCDBMAPROWSCHEMASYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWSCHEMA ORDINAL", Storage:="_SYNCDBMAPROWSCHEMAORDINAL", DbType:="Int")>  _
    Public Property SYNCDBMAPROWSCHEMAORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPROWSCHEMAORDINAL
        End Get
        Set
            If Not Me._SYNCDBMAPROWSCHEMAORDINAL.Equals(value) Then
                Me._SYNCDBMAPROWSCHEMAORDINAL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, which spans -32768 to 32767, so the property type must stay Short or
    ''' wider for every column value to round-trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWSCHEMA SYNCDBMAPID", Storage:="_SYNCDBMAPROWSCHEMASYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPROWSCHEMASYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPROWSCHEMASYNCDBMAPID
        End Get
        Set
            If Not Me._SYNCDBMAPROWSCHEMASYNCDBMAPID.Equals(value) Then
                Me._SYNCDBMAPROWSCHEMASYNCDBMAPID = value
            End If
        End Set
    End Property
End Class
