' Holds one row of history data read through LINQ to SQL. Each ColumnAttribute names a private
' field as its Storage, so LINQ to SQL fills that field directly when it reads a row, while other
' code reads and writes through the public properties. No attribute sets Name, so each property
' maps to the column whose name equals the property's own name. Every value-type column is
' Nullable and every string may be Nothing, so a null column leaves the property empty instead of
' failing the read. The class is Partial, so other declarations of it can add members.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_HISTORYResult

    ''' <summary>
    ''' Backing store named by the Storage string on HISTORYID's attribute. LINQ to SQL finds the
    ''' member by that string, so renaming the field without editing the string breaks the mapping.
    ''' </summary>
    Private _HISTORYID As Global.System.Nullable(Of Global.System.Guid)

    Private _ACCESSOR_ACTIVITY_CLEAREDID As Global.System.Nullable(Of Global.System.Guid)

    Private _CREATE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _DETAILS As String

    Private _DURATION As Global.System.Nullable(Of Integer)

    Private _EDIT_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _END_DATE_TIME As Global.System.Nullable(Of Global.System.DateTime)

    Private _HISTORYTYPEID As Global.System.Nullable(Of Short)

    Private _LAST_EDITED_BY As String

    Private _IS_PRIVATE As Global.System.Nullable(Of Byte)

    Private _RECORD_CREATOR As String

    Private _RECORD_MANAGER As String

    Private _REGARDING As String

    Private _START_DATE_TIME As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' A public parameterless constructor lets LINQ to SQL create an instance before it fills the
    ''' fields from a result row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Guid. A null column gives a Nullable whose HasValue is False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._HISTORYID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            ' Nullable.Equals treats two empty values as equal and treats an empty value and a
            ' filled one as different. Setting Nothing over Nothing skips the assignment, while
            ' setting a Guid over Nothing stores it.
            If (Me._HISTORYID.Equals(value) = False) Then
                Me._HISTORYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")> _
    Public Property ACCESSOR_ACTIVITY_CLEAREDID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._ACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._ACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
                Me._ACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime here is the full SQL Server datetime type, unlike the SmallDateTime start and end
    ''' columns further down.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) sets no practical length limit on DETAILS, and the setter neither trims nor
    ''' validates the text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)")> _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set(value As String)
            ' The shared String.Equals compares ordinally and case-sensitively and accepts Nothing
            ' on either side. A change in letter case alone still stores the new text, and Nothing
            ' over Nothing does nothing.
            If (String.Equals(Me._DETAILS, value) = False) Then
                Me._DETAILS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DURATION is a 32-bit Int column. The setter passes any Integer or Nothing through without a
    ''' range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DURATION", DbType:="Int")> _
    Public Property DURATION() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DURATION
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            If (Me._DURATION.Equals(value) = False) Then
                Me._DURATION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL Server's SmallDateTime keeps whole minutes within the years 1900 to 2079. Values read
    ''' back have zero seconds, and a DateTime outside that range cannot be stored in this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_END_DATE_TIME", DbType:="SmallDateTime")> _
    Public Property END_DATE_TIME() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._END_DATE_TIME
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._END_DATE_TIME.Equals(value) = False) Then
                Me._END_DATE_TIME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, which limits HISTORYTYPEID to -32768 through 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEID() As Global.System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._HISTORYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not check the 128 in NVarChar(128), so a longer string is held in memory
    ''' unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set(value As String)
            If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IS_PRIVATE is a TinyInt held as a Byte from 0 to 255, not a Boolean, so it has to be read as
    ''' a number. The setter accepts any Byte.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="TinyInt")> _
    Public Property IS_PRIVATE() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            If (Me._IS_PRIVATE.Equals(value) = False) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")> _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set(value As String)
            If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")> _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set(value As String)
            If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' REGARDING's column type allows 256 characters, twice the limit of the NVarChar(128) columns
    ''' above. The setter does not check the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING", DbType:="NVarChar(256)")> _
    Public Property REGARDING() As String
        Get
            Return Me._REGARDING
        End Get
        Set(value As String)
            If (String.Equals(Me._REGARDING, value) = False) Then
                Me._REGARDING = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' START_DATE_TIME has the same minute precision and range as END_DATE_TIME. Nothing here
    ''' checks that it comes before END_DATE_TIME or relates the two to DURATION.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_START_DATE_TIME", DbType:="SmallDateTime")> _
    Public Property START_DATE_TIME() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._START_DATE_TIME
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._START_DATE_TIME.Equals(value) = False) Then
                Me._START_DATE_TIME = value
            End If
        End Set
    End Property
End Class
