' Holds one LINQ to SQL result row with a nullable SmallInt map id and a nullable UniqueIdentifier
' contact id. Both are loaded through their Storage fields.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYNCDBMAP_SESSIONROWResult
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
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
    ''' UniqueIdentifier maps to Nullable(Of Guid). Equals compares the 128-bit value, so two Guids
    ''' with the same value count as equal and the setter skips them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID.Equals(value) = false)) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
End Class
