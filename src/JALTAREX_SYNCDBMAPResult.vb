''' <summary>
''' Holds one row of a LINQ to SQL result with three nullable SmallInt columns, each read into its
''' private field and exposed through a property whose setter stores a new value only when it
''' differs from the current one.
''' </summary>
Public Class JALTAREX_SYNCDBMAPResult

    Private _SYNCDBMAPPUBDBID As System.Nullable(Of Short)

    Private _SYNCDBMAPSUBDBID As System.Nullable(Of Short)

    Private _SYNCDBMAPSYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Name must match the result column exactly, space included, and Storage names the field that
    ''' LINQ to SQL fills directly, so renaming the field means changing this string too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP PUBDBID", Storage:="_SYNCDBMAPPUBDBID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPPUBDBID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPPUBDBID
        End Get
        Set
            ' Calling Nullable.Equals on an empty field does not throw: Nothing equals Nothing,
            ' while Nothing against 3 is unequal, so 3 is stored.
            If Not Me._SYNCDBMAPPUBDBID.Equals(value) Then
                Me._SYNCDBMAPPUBDBID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SUBDBID", Storage:="_SYNCDBMAPSUBDBID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPSUBDBID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPSUBDBID
        End Get
        Set
            If Not Me._SYNCDBMAPSUBDBID.Equals(value) Then
                Me._SYNCDBMAPSUBDBID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SYNCDBMAPID", Storage:="_SYNCDBMAPSYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPSYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPSYNCDBMAPID
        End Get
        Set
            If Not Me._SYNCDBMAPSYNCDBMAPID.Equals(value) Then
                Me._SYNCDBMAPSYNCDBMAPID = value
            End If
        End Set
    End Property
End Class
