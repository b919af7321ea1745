' Carries the single nullable SmallInt column of the FNR_SYNCTABLE result, filled by LINQ to SQL
' through its Storage field.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCTABLEResult
    
    Private _TABLELUID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' SmallInt maps to Short, giving -32768 to 32767 for a non-null value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
End Class
