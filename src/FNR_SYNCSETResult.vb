' Holds one row of the FNR_SYNCSET result for LINQ to SQL. It has Guid IDs, create and edit dates
' with their user IDs, text columns, a Bit flag and a TinyInt type value, and every one of them is
' nullable. Each Column attribute's Storage name lets LINQ to SQL fill the private field directly
' when reading rows, so the setters run only on assignment from other code. Each setter compares
' and writes only on a difference, without raising any change event.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCSETResult
    
    Private _SYNCSETID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _DESCRIPTION As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _IS_ALL_USER_SYNCSET As System.Nullable(Of Boolean)
    
    Private _LAST_EDITED_BY As String
    
    Private _MANAGEUSERID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _RECORD_CREATOR As String
    
    Private _RECORD_MANAGER As String
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create rows before filling their storage
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If (Me._SYNCSETID.Equals(value) = false) Then
                Me._SYNCSETID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to a nullable Date; the SQL DateTime type itself holds dates from the year
    ''' 1753 onward, so an earlier Date cannot be stored in this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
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

    ''' <summary>
    ''' NVarChar(256) caps the column at 256 characters; the setter does not check length, so a
    ''' longer value is kept in the object as assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            ' Shared String.Equals handles Nothing on either side and compares case-sensitively,
            ' so changing only letter case still replaces the stored text.
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to a nullable Boolean, which has three states: True, False, and Nothing when the
    ''' column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALL_USER_SYNCSET", DbType:="Bit")>  _
    Public Property IS_ALL_USER_SYNCSET() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ALL_USER_SYNCSET
        End Get
        Set
            ' Nullable Equals treats Nothing and False as different, so setting False over Nothing
            ' writes the field.
            If (Me._IS_ALL_USER_SYNCSET.Equals(value) = false) Then
                Me._IS_ALL_USER_SYNCSET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) caps this column at 128 characters, the same limit as RECORD_CREATOR and
    ''' RECORD_MANAGER.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property MANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            If (Me._MANAGEUSERID.Equals(value) = false) Then
                Me._MANAGEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(312) caps NAME at 312 characters, wider than DESCRIPTION's 256.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(312)")>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")>  _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set
            If (String.Equals(Me._RECORD_MANAGER, value) = false) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so a non-null TYPENUM ranges from 0 to 255.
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
