' Holds one row of a LINQ to SQL query result: a workflow definition's id, its creation and edit
' times with the user ids beside them, a managing user id and a privacy flag. Each Column
' attribute names the private field as Storage, so LINQ to SQL fills the fields directly when it
' builds a row. The public setters run only when application code assigns values. Every member is
' Nullable, so a NULL in any column arrives as Nothing instead of failing the read.
Imports System.Data.Linq.Mapping

Public Class FNR_WORKFLOWDEFResult

    Private _WORKFLOWDEFID As System.Nullable(Of Guid)
    <Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier")>
    Public Property WORKFLOWDEFID() As System.Nullable(Of Guid)
        Get
            Return Me._WORKFLOWDEFID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            ' Nullable Equals treats two Nothing values as equal and Nothing against a value as
            ' unequal. For example, assigning a Guid over Nothing stores it, while assigning the
            ' same Guid again skips the write.
            If Not Me._WORKFLOWDEFID.Equals(value) Then
                Me._WORKFLOWDEFID = value
            End If
        End Set
    End Property

    Private _CREATE_DATE As System.Nullable(Of DateTime)
    <Column(Storage:="_CREATE_DATE", DbType:="DateTime")>
    Public Property CREATE_DATE() As System.Nullable(Of DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            ' DateTime equality compares ticks and ignores Kind, so a UTC and a local value with
            ' the same ticks count as equal and the setter keeps the old one.
            If Not Me._CREATE_DATE.Equals(value) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    Private _CREATEUSERID As System.Nullable(Of Guid)
    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property CREATEUSERID() As System.Nullable(Of Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._CREATEUSERID.Equals(value) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property

    Private _EDIT_DATE As System.Nullable(Of DateTime)
    <Column(Storage:="_EDIT_DATE", DbType:="DateTime")>
    Public Property EDIT_DATE() As System.Nullable(Of DateTime)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If Not Me._EDIT_DATE.Equals(value) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    Private _EDITUSERID As System.Nullable(Of Guid)
    <Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>
    Public Property EDITUSERID() As System.Nullable(Of Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._EDITUSERID.Equals(value) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property

    Private _MANAGEUSERID As System.Nullable(Of Guid)
    <Column(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")>
    Public Property MANAGEUSERID() As System.Nullable(Of Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._MANAGEUSERID.Equals(value) Then
                Me._MANAGEUSERID = value
            End If
        End Set
    End Property

    Private _IS_PRIVATE As System.Nullable(Of Boolean)
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which gives three states: True, False, or Nothing for a
    ''' NULL column.
    ''' </summary>
    <Column(Storage:="_IS_PRIVATE", DbType:="Bit")>
    Public Property IS_PRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._IS_PRIVATE.Equals(value) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property
End Class
