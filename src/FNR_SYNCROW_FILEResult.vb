' Holds one row of the FNR_SYNCROW_FILE result as a plain LINQ to SQL result object, with one
' nullable field per column and one property per field. Each Column attribute names its field
' through Storage, so when LINQ to SQL builds rows from a query it writes the database values
' straight into those private fields and the setters do not run. The setters run only when other
' code assigns a value. Each one compares the old and new value and writes only on a difference.
' No change event is raised, so the class does no change tracking of its own.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCROW_FILEResult
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _ACTION_DATE As System.Nullable(Of Date)
    
    Private _ACTIONCODE As String
    
    Private _APPLY_DATE As System.Nullable(Of Date)
    
    Private _FILEHASH As String
    
    Private _FILEID As System.Nullable(Of System.Guid)
    
    Private _FILENAME As String
    
    Private _FOLDERID As System.Nullable(Of Byte)
    
    Private _ORIGIN_SYNCDBID As System.Nullable(Of Short)
    
    ''' <summary>
    ''' LINQ to SQL needs a parameterless constructor to create the object before it fills the
    ''' storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' Because Storage names _SYNCROWID, materialized rows fill the field directly; DbType Int is
    ''' the SQL column type, mapped here to a nullable Integer so a NULL column arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal. Assigning Nothing over Nothing, or
            ' 5 over 5, writes nothing, while 7 over 5, or 5 over Nothing, replaces the field.
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime")>  _
    Public Property ACTION_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If (Me._ACTION_DATE.Equals(value) = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) caps the column at two characters; the setter makes no length check, so a longer
    ''' string assigned here stays in the object as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="NVarChar(2)")>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set
            ' Shared String.Equals accepts Nothing on either side and compares by ordinal and
            ' case-sensitively, so "ab" replaces "AB" and an empty string replaces Nothing.
            If (String.Equals(Me._ACTIONCODE, value) = false) Then
                Me._ACTIONCODE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLY_DATE", DbType:="DateTime")>  _
    Public Property APPLY_DATE() As System.Nullable(Of Date)
        Get
            Return Me._APPLY_DATE
        End Get
        Set
            If (Me._APPLY_DATE.Equals(value) = false) Then
                Me._APPLY_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(34) is fixed length, so SQL Server pads a shorter stored value with trailing spaces and
    ''' the string read back is always 34 characters long.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEHASH", DbType:="Char(34)")>  _
    Public Property FILEHASH() As String
        Get
            Return Me._FILEHASH
        End Get
        Set
            If (String.Equals(Me._FILEHASH, value) = false) Then
                Me._FILEHASH = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEID", DbType:="UniqueIdentifier")>  _
    Public Property FILEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FILEID
        End Get
        Set
            If (Me._FILEID.Equals(value) = false) Then
                Me._FILEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512)")>  _
    Public Property FILENAME() As String
        Get
            Return Me._FILENAME
        End Get
        Set
            If (String.Equals(Me._FILENAME, value) = false) Then
                Me._FILENAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so any non-null value lies between 0 and 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt")>  _
    Public Property FOLDERID() As System.Nullable(Of Byte)
        Get
            Return Me._FOLDERID
        End Get
        Set
            If (Me._FOLDERID.Equals(value) = false) Then
                Me._FOLDERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt")>  _
    Public Property ORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If (Me._ORIGIN_SYNCDBID.Equals(value) = false) Then
                Me._ORIGIN_SYNCDBID = value
            End If
        End Set
    End Property
End Class
