' Maps rows of dbo.PICKLIST onto PICKLIST objects through LINQ to SQL attributes for use in
' DataContext queries. Each property stores its value in a private field named by the Column
' attribute's Storage. LINQ to SQL fills that field directly on load, and the setters write only
' when the value differs. No primary key is declared, so the class supports reading but not
' changes submitted through LINQ to SQL.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Without an IsPrimaryKey column, LINQ to SQL throws if an insert, update or delete of this entity
''' is submitted.
''' </summary>
<Table(Name:="dbo.PICKLIST")>
Public Class PICKLIST
    
    Dim _PICKLISTID As Guid
    <Column(Storage := "_PICKLISTID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property PICKLISTID() As Guid
        Get
            Return _PICKLISTID
        End Get
        Set(value As Guid)
            If _PICKLISTID <> value Then
                Me._PICKLISTID = value
            End If
        End Set
    End Property
    
    Dim _CREATE_DATE As Date
    <Column(Storage := "_CREATE_DATE", DbType := "DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As DateTime
        Get
            Return _CREATE_DATE
        End Get
        Set(value As DateTime)
            If _CREATE_DATE <> value Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    Dim _CREATEUSERID As Guid
    ''' <summary>
    ''' CREATEUSERID is required, while EDITUSERID is nullable, mirroring the required CREATE_DATE
    ''' and nullable EDIT_DATE.
    ''' </summary>
    <Column(Storage := "_CREATEUSERID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As Guid
        Get
            Return _CREATEUSERID
        End Get
        Set(value As Guid)
            If _CREATEUSERID <> value Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    
    Dim _DATATYPEID As Byte
    ''' <summary>
    ''' DATATYPEID and TYPENUM are TinyInt columns exposed as Byte, so each holds 0 to 255.
    ''' </summary>
    <Column(Storage := "_DATATYPEID", DbType := "TinyInt NOT NULL")>  _
    Public Property DATATYPEID() As Byte
        Get
            Return _DATATYPEID
        End Get
        Set(value As Byte)
            If _DATATYPEID <> value Then
                Me._DATATYPEID = value
            End If
        End Set
    End Property
    
    Dim _DESCRIPTION As String
    <Column(Storage := "_DESCRIPTION", DbType := "NVarChar(128)")>  _
    Public Property DESCRIPTION() As String
        Get
            Return _DESCRIPTION
        End Get
        Set(value As String)
            If Not String.Equals(_DESCRIPTION, value) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property
    
    Dim _EDIT_DATE As Nullable(Of Date)
    <Column(Storage := "_EDIT_DATE", DbType := "DateTime")>  _
    Public Property EDIT_DATE() As Nullable(Of DateTime)
        Get
            Return _EDIT_DATE
        End Get
        Set(value As Nullable(Of DateTime))
            If Not _EDIT_DATE.Equals(value) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    Dim _EDITUSERID As Nullable(Of Guid)
    <Column(Storage := "_EDITUSERID", DbType := "UniqueIdentifier")>  _
    Public Property EDITUSERID() As Nullable(Of Guid)
        Get
            Return _EDITUSERID
        End Get
        Set(value As Nullable(Of Guid))
            ' Equals is used because VB's <> on a Nullable(Of Guid) yields Nothing when either
            ' side is Nothing, which If reads as False, so a change to or from Nothing would be
            ' skipped.
            If Not _EDITUSERID.Equals(value) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
    
    Dim _IS_ADD_TO_LIST As Boolean
    ''' <summary>
    ''' Each IS_ flag is a NOT NULL Bit mapped to Boolean, so a new object reads False until it is
    ''' set.
    ''' </summary>
    <Column(Storage := "_IS_ADD_TO_LIST", DbType := "Bit NOT NULL")>  _
    Public Property IS_ADD_TO_LIST() As Boolean
        Get
            Return _IS_ADD_TO_LIST
        End Get
        Set(value As Boolean)
            If _IS_ADD_TO_LIST <> value Then
                Me._IS_ADD_TO_LIST = value
            End If
        End Set
    End Property
    
    Dim _IS_AUTO_INSERT As Boolean
    <Column(Storage := "_IS_AUTO_INSERT", DbType := "Bit NOT NULL")>  _
    Public Property IS_AUTO_INSERT() As Boolean
        Get
            Return _IS_AUTO_INSERT
        End Get
        Set(value As Boolean)
            If _IS_AUTO_INSERT <> value Then
                Me._IS_AUTO_INSERT = value
            End If
        End Set
    End Property
    
    Dim _IS_CUSTOM As Boolean
    <Column(Storage := "_IS_CUSTOM", DbType := "Bit NOT NULL")>  _
    Public Property IS_CUSTOM() As Boolean
        Get
            Return _IS_CUSTOM
        End Get
        Set(value As Boolean)
            If _IS_CUSTOM <> value Then
                Me._IS_CUSTOM = value
            End If
        End Set
    End Property
    
    Dim _NAME As String
    ''' <summary>
    ''' NAME is required and limited to 64 characters by the column; the setter enforces neither.
    ''' </summary>
    <Column(Storage := "_NAME", DbType := "NVarChar(64) NOT NULL", CanBeNull := False)>  _
    Public Property NAME() As String
        Get
            Return _NAME
        End Get
        Set(value As String)
            If Not String.Equals(_NAME, value) Then
                Me._NAME = value
            End If
        End Set
    End Property
    
    Dim _TYPENUM As Byte
    <Column(Storage := "_TYPENUM", DbType := "TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return _TYPENUM
        End Get
        Set(value As Byte)
            If _TYPENUM <> value Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    Dim _PICKLIST_TYPE As String
    ''' <summary>
    ''' At most 39 characters and no null, enforced by the database rather than the setter.
    ''' </summary>
    <Column(Storage := "_PICKLIST_TYPE", DbType := "NVarChar(39) NOT NULL", CanBeNull := False)>  _
    Public Property PICKLIST_TYPE() As String
        Get
            Return _PICKLIST_TYPE
        End Get
        Set(value As String)
            If Not String.Equals(_PICKLIST_TYPE, value) Then
                Me._PICKLIST_TYPE = value
            End If
        End Set
    End Property
    
End Class
