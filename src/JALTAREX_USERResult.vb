' Holds one row of a user query with twelve nullable columns: six Bit flags, four Guid
' identifiers, a login string and a SmallInt offset. Each property's ColumnAttribute names the
' spaced database column and the backing field, which LINQ to SQL fills straight from the row. All
' setters follow one pattern: they compare the incoming value with the stored one and write only
' on a difference. There is no validation, notification or cross-field rule, so any combination of
' flag values can be held, including contradictory ones.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USERResult
    
    ''' <summary>
    ''' Each flag field has three states: True, False and Nothing for a NULL Bit column. Reading
    ''' .Value while it is Nothing throws InvalidOperationException, so use GetValueOrDefault or
    ''' check HasValue when a NULL is possible.
    ''' </summary>
    Private _USERAllowPasswordChange As System.Nullable(Of Boolean)
    
    Private _USERCaseSensitivePassword As System.Nullable(Of Boolean)
    
    Private _USERCONTACTID As System.Nullable(Of System.Guid)
    
    Private _USERForcePasswordChange As System.Nullable(Of Boolean)
    
    Private _USERLAST_LOGONHISTORYID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' The only reference-typed field. It starts as Nothing and stays Nothing when the column is
    ''' NULL; an empty string is a separate, non-null value.
    ''' </summary>
    Private _USERLOGIN As String
    
    Private _USERPasswordNeverExpires As System.Nullable(Of Boolean)
    
    Private _USERROLEID As System.Nullable(Of System.Guid)
    
    Private _USERUSEPERSONALFILES As System.Nullable(Of Boolean)
    
    Private _USERUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Short matches the SmallInt range of -32768 to 32767, so any database value fits without
    ''' overflow. The unit of the offset is not set by this class.
    ''' </summary>
    Private _USERUTC_OFFSET As System.Nullable(Of Short)
    
    Private _USERVerified As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' The parameterless constructor is what LINQ to SQL calls to create each row object before it
    ''' writes the mapped fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Allow Password Change", Storage:="_USERAllowPasswordChange", DbType:="Bit")>  _
    Public Property USERAllowPasswordChange() As System.Nullable(Of Boolean)
        Get
            Return Me._USERAllowPasswordChange
        End Get
        Set
            ' Assigning an equal value would leave the field unchanged anyway. The guard only
            ' skips the write, and callers cannot observe the difference.
            If (Me._USERAllowPasswordChange.Equals(value) = false) Then
                Me._USERAllowPasswordChange = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Case Sensitive Password", Storage:="_USERCaseSensitivePassword", DbType:="Bit")>  _
    Public Property USERCaseSensitivePassword() As System.Nullable(Of Boolean)
        Get
            Return Me._USERCaseSensitivePassword
        End Get
        Set
            If (Me._USERCaseSensitivePassword.Equals(value) = false) Then
                Me._USERCaseSensitivePassword = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER CONTACTID", Storage:="_USERCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property USERCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERCONTACTID
        End Get
        Set
            If (Me._USERCONTACTID.Equals(value) = false) Then
                Me._USERCONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Force Password Change", Storage:="_USERForcePasswordChange", DbType:="Bit")>  _
    Public Property USERForcePasswordChange() As System.Nullable(Of Boolean)
        Get
            Return Me._USERForcePasswordChange
        End Get
        Set
            If (Me._USERForcePasswordChange.Equals(value) = false) Then
                Me._USERForcePasswordChange = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER LAST_LOGONHISTORYID", Storage:="_USERLAST_LOGONHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property USERLAST_LOGONHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERLAST_LOGONHISTORYID
        End Get
        Set
            If (Me._USERLAST_LOGONHISTORYID.Equals(value) = false) Then
                Me._USERLAST_LOGONHISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER LOGIN", Storage:="_USERLOGIN", DbType:="NVarChar(128)")>  _
    Public Property USERLOGIN() As String
        Get
            Return Me._USERLOGIN
        End Get
        Set
            ' The comparison is ordinal and case-sensitive. Changing "admin" to "Admin" counts as
            ' a difference and is stored, while assigning Nothing over Nothing is skipped.
            ' NVarChar(128) is only mapping metadata: this setter stores a string of any length.
            If (String.Equals(Me._USERLOGIN, value) = false) Then
                Me._USERLOGIN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Password Never Expires", Storage:="_USERPasswordNeverExpires", DbType:="Bit")>  _
    Public Property USERPasswordNeverExpires() As System.Nullable(Of Boolean)
        Get
            Return Me._USERPasswordNeverExpires
        End Get
        Set
            If (Me._USERPasswordNeverExpires.Equals(value) = false) Then
                Me._USERPasswordNeverExpires = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER ROLEID", Storage:="_USERROLEID", DbType:="UniqueIdentifier")>  _
    Public Property USERROLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERROLEID
        End Get
        Set
            ' Nullable(Of Guid).Equals compares the wrapped Guids. Reassigning the same identifier
            ' is a no-op, and assigning Nothing over a set identifier clears it.
            If (Me._USERROLEID.Equals(value) = false) Then
                Me._USERROLEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER USEPERSONALFILES", Storage:="_USERUSEPERSONALFILES", DbType:="Bit")>  _
    Public Property USERUSEPERSONALFILES() As System.Nullable(Of Boolean)
        Get
            Return Me._USERUSEPERSONALFILES
        End Get
        Set
            If (Me._USERUSEPERSONALFILES.Equals(value) = false) Then
                Me._USERUSEPERSONALFILES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER USERID", Storage:="_USERUSERID", DbType:="UniqueIdentifier")>  _
    Public Property USERUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERUSERID
        End Get
        Set
            If (Me._USERUSERID.Equals(value) = false) Then
                Me._USERUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER UTC_OFFSET", Storage:="_USERUTC_OFFSET", DbType:="SmallInt")>  _
    Public Property USERUTC_OFFSET() As System.Nullable(Of Short)
        Get
            Return Me._USERUTC_OFFSET
        End Get
        Set
            ' Nullable(Of Short).Equals compares the underlying numbers. Setting 60 over a stored
            ' 60 skips the write, while setting Nothing over 60 clears the offset.
            If (Me._USERUTC_OFFSET.Equals(value) = false) Then
                Me._USERUTC_OFFSET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Verified", Storage:="_USERVerified", DbType:="Bit")>  _
    Public Property USERVerified() As System.Nullable(Of Boolean)
        Get
            Return Me._USERVerified
        End Get
        Set
            If (Me._USERVerified.Equals(value) = false) Then
                Me._USERVerified = value
            End If
        End Set
    End Property
End Class
