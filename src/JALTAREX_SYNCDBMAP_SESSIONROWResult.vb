''' <summary>
''' Holds one result row that pairs a nullable CONTACTID Guid with a SmallInt SYNCDBMAP id, each
''' mapped through its Storage argument to its private field.
''' </summary>
Public Class JALTAREX_SYNCDBMAP_SESSIONROWResult

    Private _SYNCDBMAPSESSIONROWCONTACTID As System.Nullable(Of System.Guid)

    Private _SYNCDBMAPSESSIONROWSYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Guid, and Guid.Equals compares all 16 bytes, so a value that
    ''' differs in any single byte counts as a change and is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW CONTACTID", Storage:="_SYNCDBMAPSESSIONROWCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBMAPSESSIONROWCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBMAPSESSIONROWCONTACTID
        End Get
        Set
            If Not Me._SYNCDBMAPSESSIONROWCONTACTID.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWCONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAP SESSIONROW SYNCDBMAPID", Storage:="_SYNCDBMAPSESSIONROWSYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPSESSIONROWSYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPSESSIONROWSYNCDBMAPID
        End Get
        Set
            ' Nothing against Nothing is equal and skipped; Nothing against 7 stores 7.
            If Not Me._SYNCDBMAPSESSIONROWSYNCDBMAPID.Equals(value) Then
                Me._SYNCDBMAPSESSIONROWSYNCDBMAPID = value
            End If
        End Set
    End Property
End Class
