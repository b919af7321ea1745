' Carries the single nullable TinyInt column of the FNR_SYNCSETTYPE result, filled by LINQ to SQL
' through its Storage field.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCSETTYPEResult
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' Byte holds 0 to 255; a NULL column arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
    Public Property TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._TYPENUM
        End Get
        Set
            If (Me._TYPENUM.Equals(value) = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
End Class
