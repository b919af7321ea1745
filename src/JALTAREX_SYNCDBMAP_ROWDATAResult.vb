''' <summary>
''' Carries one result row that pairs an Int ordinal with a SmallInt SYNCDBMAP id, both nullable so
''' that NULL columns are held as Nothing.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_ROWDATAResult

    Private _SYNCDBMAPROWDATAORDINAL As System.Nullable(Of Integer)

    Private _SYNCDBMAPROWDATASYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Int maps to Integer, so any ordinal from -2147483648 to 2147483647 fits without loss, and
    ''' the setter itself applies no range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWDATA ORDINAL", Storage:="_SYNCDBMAPROWDATAORDINAL", DbType:="Int")>  _
    Public Property SYNCDBMAPROWDATAORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPROWDATAORDINAL
        End Get
        Set
            If Not Me._SYNCDBMAPROWDATAORDINAL.Equals(value) Then
                Me._SYNCDBMAPROWDATAORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP ROWDATA SYNCDBMAPID", Storage:="_SYNCDBMAPROWDATASYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPROWDATASYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPROWDATASYNCDBMAPID
        End Get
        Set
            ' Equal values, including two Nothing values, leave the field untouched.
            If Not Me._SYNCDBMAPROWDATASYNCDBMAPID.Equals(value) Then
                Me._SYNCDBMAPROWDATASYNCDBMAPID = value
            End If
        End Set
    End Property
End Class
