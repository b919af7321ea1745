' Holds one LINQ to SQL result row with a nullable SmallInt map id and a nullable Int ordinal.
' LINQ to SQL writes the Storage fields directly, and setters assign only on change.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYNCDBMAP_ROWSCHEMAResult
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _ORDINAL As System.Nullable(Of Integer)
    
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
    ''' Nullable Integer ordinal. Stored 3, new 3: skipped. Stored Nothing, new 0: stored, because
    ''' Nothing and 0 are unequal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="Int")>  _
    Public Property ORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL.Equals(value) = false)) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property
End Class
