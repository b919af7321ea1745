' Holds one query row that pairs two nullable Guid columns, mapped by the spaced column names in
' ColumnAttribute. The two values are stored independently: nothing ties them together or requires
' either to be set. A row can therefore carry one, both or neither.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USER_ACCESSOR_ENUMResult
    
    Private _USERACCESSORENUMACCESSORID As System.Nullable(Of System.Guid)
    
    Private _USERACCESSORENUMUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER ACCESSOR ENUM ACCESSORID", Storage:="_USERACCESSORENUMACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property USERACCESSORENUMACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERACCESSORENUMACCESSORID
        End Get
        Set
            ' Nothing over Nothing counts as equal and skips the write. Guid.Empty over Nothing
            ' counts as a difference and is stored.
            If (Me._USERACCESSORENUMACCESSORID.Equals(value) = false) Then
                Me._USERACCESSORENUMACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER ACCESSOR ENUM USERID", Storage:="_USERACCESSORENUMUSERID", DbType:="UniqueIdentifier")>  _
    Public Property USERACCESSORENUMUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERACCESSORENUMUSERID
        End Get
        Set
            If (Me._USERACCESSORENUMUSERID.Equals(value) = false) Then
                Me._USERACCESSORENUMUSERID = value
            End If
        End Set
    End Property
End Class
