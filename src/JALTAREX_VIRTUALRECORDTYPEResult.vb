' Carries one query row with two nullable Guid columns, mapped by their spaced names through
' ColumnAttribute to private fields that LINQ to SQL fills directly. The properties add no checks:
' getters return the field, and setters write only on a difference.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_VIRTUALRECORDTYPEResult
    
    Private _VIRTUALRECORDTYPETYPEID As System.Nullable(Of System.Guid)
    
    Private _VIRTUALRECORDTYPETABLEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="VIRTUALRECORDTYPE TYPEID", Storage:="_VIRTUALRECORDTYPETYPEID", DbType:="UniqueIdentifier")>  _
    Public Property VIRTUALRECORDTYPETYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._VIRTUALRECORDTYPETYPEID
        End Get
        Set
            ' Nullable.Equals compares the wrapped Guid values. Assigning an identical Guid is
            ' skipped, and Nothing over a set value clears it.
            If (Me._VIRTUALRECORDTYPETYPEID.Equals(value) = false) Then
                Me._VIRTUALRECORDTYPETYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="VIRTUALRECORDTYPE TABLEID", Storage:="_VIRTUALRECORDTYPETABLEID", DbType:="UniqueIdentifier")>  _
    Public Property VIRTUALRECORDTYPETABLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._VIRTUALRECORDTYPETABLEID
        End Get
        Set
            If (Me._VIRTUALRECORDTYPETABLEID.Equals(value) = false) Then
                Me._VIRTUALRECORDTYPETABLEID = value
            End If
        End Set
    End Property
End Class
