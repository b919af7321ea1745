' Holds one LINQ to SQL result row with three nullable SmallInt ids. LINQ to SQL fills the private
' fields named by Storage directly, and each setter assigns only when the new value differs from
' the stored one.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYNCDBMAPResult
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _PUBDBID As System.Nullable(Of Short)
    
    Private _SUBDBID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If ((Me._SYNCDBMAPID.Equals(value) = false)) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Each of the three ids maps SmallInt to Short, so only values from -32768 to 32767 fit. Two
    ''' Nothing values compare equal, so the setter then skips the assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUBDBID", DbType:="SmallInt")>  _
    Public Property PUBDBID() As System.Nullable(Of Short)
        Get
            Return Me._PUBDBID
        End Get
        Set
            If ((Me._PUBDBID.Equals(value) = false)) Then
                Me._PUBDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDBID", DbType:="SmallInt")>  _
    Public Property SUBDBID() As System.Nullable(Of Short)
        Get
            Return Me._SUBDBID
        End Get
        Set
            If ((Me._SUBDBID.Equals(value) = false)) Then
                Me._SUBDBID = value
            End If
        End Set
    End Property
End Class
