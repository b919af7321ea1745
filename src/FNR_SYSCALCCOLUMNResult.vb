' Holds one row of the FNR_SYSCALCCOLUMN result for LINQ to SQL: two Guid column IDs, a creation
' date and a creating user ID, each nullable. Reading rows fills the Storage-named fields
' directly. The setters compare first and raise no notification.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYSCALCCOLUMNResult
    
    Private _CALCCOLUMNID As System.Nullable(Of System.Guid)
    
    Private _BASECOLUMNID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create rows before setting their fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' CALCCOLUMNID and BASECOLUMNID are independent nullable Guids, so one can be NULL while the
    ''' other has a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCCOLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property CALCCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CALCCOLUMNID
        End Get
        Set
            If (Me._CALCCOLUMNID.Equals(value) = false) Then
                Me._CALCCOLUMNID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BASECOLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property BASECOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._BASECOLUMNID
        End Get
        Set
            If (Me._BASECOLUMNID.Equals(value) = false) Then
                Me._BASECOLUMNID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            ' Nullable Equals skips the write for an identical date or for Nothing over Nothing;
            ' the SQL DateTime column accepts only dates from the year 1753 onward.
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If (Me._CREATEUSERID.Equals(value) = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
End Class
