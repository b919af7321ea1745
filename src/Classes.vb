''' <summary>
''' Maps four SQL Server tables (dbo.USER, dbo.TEAM_USER, dbo.TEAM and dbo.VRP_COLUMN) onto plain
''' classes that LINQ to SQL can query and fill with rows. Each ColumnAttribute names a private
''' field through Storage, so loading a row writes those fields directly, and the property setters
''' run only when program code assigns a value. Every setter compares the incoming value with the
''' stored one and assigns only when they differ, and no setter raises any event. No column is
''' marked IsPrimaryKey and no association attributes are declared, so relationships, such as team
''' membership through TEAM_USER, have to be written as joins on the Guid columns in each query.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.USER")> _
Public Class USER
    
    ''' <summary>
    ''' Backing field for ACCESSORID. The Storage setting binds LINQ to SQL to this exact field
    ''' name, so renaming the field without changing the attribute stops the column from loading.
    ''' </summary>
    Private _ACCESSORID As System.Guid
    
    ''' <summary>
    ''' A new instance holds Date.MinValue (year 1) here, which is below the 1753 lower bound of SQL
    ''' Server DateTime, so this field needs a real value before it is ever written to the column.
    ''' </summary>
    Private _CREATE_DATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    ''' <summary>
    ''' Nullable because the EDIT_DATE column allows NULL. HasValue is False for a row whose column
    ''' is NULL.
    ''' </summary>
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Nothing here stands for a NULL in the EDITUSERID column.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' CanBeNull:=false on the NAME column tells LINQ to SQL that the string is never NULL in the
    ''' database.
    ''' </summary>
    Private _NAME As String
    
    ''' <summary>
    ''' TinyInt and Byte both cover 0 to 255, so no loaded value can overflow this field.
    ''' </summary>
    Private _STATUSNUM As Byte
    
    Private _TYPENUM As Byte
    
    ''' <summary>
    ''' The NVarChar(8) length of STATUS is not checked by this class, so a longer string is
    ''' accepted here and is rejected only by the database.
    ''' </summary>
    Private _STATUS As String
    
    Private _USERID As System.Guid
    
    ''' <summary>
    ''' Has three states: True, False, or Nothing for a NULL Bit.
    ''' </summary>
    Private _IS_ALLOW_PASSWORD_CHANGE As System.Nullable(Of Boolean)
    
    Private _IS_CASE_SENSITIVE_PASSWORD As System.Nullable(Of Boolean)
    
    Private _CONTACTID As System.Guid
    
    Private _IS_FORCE_PASSWORD_CHANGE As System.Nullable(Of Boolean)
    
    Private _LAST_LOGONHISTORYID As System.Nullable(Of System.Guid)
    
    Private _LOGIN As String
    
    Private _IS_PASSWORD_NEVER_EXPIRES As System.Nullable(Of Boolean)
    
    Private _ROLEID As System.Guid
    
    Private _ROLE_DISPLAYNAME As String
    
    Private _ROLE_NAME As String
    
    Private _ROLE_DESCRIPTION As String
    
    Private _IS_USEPERSONALFILES As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Short matches SmallInt, which covers -32768 to 32767. The field is Nothing when the column
    ''' is NULL.
    ''' </summary>
    Private _UTC_OFFSET As System.Nullable(Of Short)
    
    Private _IS_VERIFIED As System.Nullable(Of Boolean)
    
    Private _RECORD_CREATOR As String
    
    Private _LAST_EDITED_BY As String
    
    ''' <summary>
    ''' LINQ to SQL creates instances through this parameterless constructor and then fills the
    ''' Storage fields, so the constructor has to stay free of arguments.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The attribute sets no Name, so the property name ACCESSORID is also the database column
    ''' name. Renaming the property therefore changes the column it maps to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACCESSORID() As System.Guid
        Get
            ' Returns Guid.Empty on an instance that no row or caller has filled.
            Return Me._ACCESSORID
        End Get
        Set
            ' The Guid equality operator compares the full value, so assigning the same Guid twice
            ' leaves the field untouched the second time.
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            ' Date "=" compares ticks only. Two values for the same instant with different Kind
            ' count as equal, so the Kind that is already stored is kept.
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal and Nothing against a value as
            ' unequal, and otherwise compares the dates. Example: stored Nothing and incoming
            ' Nothing skips the write, while stored Nothing and incoming any date assigns it.
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Under the same Nullable.Equals rule, clearing a set Guid to Nothing counts as a
            ' change and is stored.
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' Shared String.Equals compares ordinally and is case-sensitive, and it treats two
            ' Nothing references as equal. Replacing "admin" with "Admin" is therefore stored,
            ' while replacing Nothing with Nothing is skipped.
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")> _
    Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set
            ' Byte comparison. Example: with 2 stored, setting 2 skips the write and setting 3
            ' writes it.
            If ((Me._STATUSNUM = value)  _
                        = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TYPENUM is carried as a raw byte, and this class gives its values no meaning.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")> _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property STATUS() As String
        Get
            Return Me._STATUS
        End Get
        Set
            ' STATUS and STATUSNUM are mapped independently, and nothing in this class keeps the
            ' two consistent.
            If (String.Equals(Me._STATUS, value) = false) Then
                Me._STATUS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TEAM_USER also has a USERID Guid column. Because no AssociationAttribute links the classes,
    ''' relating the two needs an explicit join on this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set
            If ((Me._USERID = value)  _
                        = false) Then
                Me._USERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALLOW_PASSWORD_CHANGE", DbType:="Bit")> _
    Public Property IS_ALLOW_PASSWORD_CHANGE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ALLOW_PASSWORD_CHANGE
        End Get
        Set
            ' Nullable(Of Boolean).Equals treats Nothing and False as different, so changing from
            ' Nothing to False is stored and "not set" stays distinct from "false".
            If (Me._IS_ALLOW_PASSWORD_CHANGE.Equals(value) = false) Then
                Me._IS_ALLOW_PASSWORD_CHANGE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CASE_SENSITIVE_PASSWORD", DbType:="Bit")> _
    Public Property IS_CASE_SENSITIVE_PASSWORD() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_CASE_SENSITIVE_PASSWORD
        End Get
        Set
            If (Me._IS_CASE_SENSITIVE_PASSWORD.Equals(value) = false) Then
                Me._IS_CASE_SENSITIVE_PASSWORD = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CONTACTID is NOT NULL, so it is a plain Guid with no Nothing state. An unfilled instance
    ''' carries Guid.Empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_FORCE_PASSWORD_CHANGE", DbType:="Bit")> _
    Public Property IS_FORCE_PASSWORD_CHANGE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_FORCE_PASSWORD_CHANGE
        End Get
        Set
            If (Me._IS_FORCE_PASSWORD_CHANGE.Equals(value) = false) Then
                Me._IS_FORCE_PASSWORD_CHANGE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A nullable Guid, so Nothing stands for a NULL LAST_LOGONHISTORYID column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_LOGONHISTORYID", DbType:="UniqueIdentifier")> _
    Public Property LAST_LOGONHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LAST_LOGONHISTORYID
        End Get
        Set
            If (Me._LAST_LOGONHISTORYID.Equals(value) = false) Then
                Me._LAST_LOGONHISTORYID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike NAME, LOGIN has no CanBeNull:=false and its DbType allows NULL, so Nothing is a legal
    ''' value here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGIN", DbType:="NVarChar(128)")> _
    Public Property LOGIN() As String
        Get
            Return Me._LOGIN
        End Get
        Set
            ' Under the ordinal comparison, logins that differ only in case count as different
            ' values and are assigned.
            If (String.Equals(Me._LOGIN, value) = false) Then
                Me._LOGIN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PASSWORD_NEVER_EXPIRES", DbType:="Bit")> _
    Public Property IS_PASSWORD_NEVER_EXPIRES() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PASSWORD_NEVER_EXPIRES
        End Get
        Set
            If (Me._IS_PASSWORD_NEVER_EXPIRES.Equals(value) = false) Then
                Me._IS_PASSWORD_NEVER_EXPIRES = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ROLEID and the three ROLE_ text columns are stored separately on this row. Setting ROLEID
    ''' does not change ROLE_NAME, ROLE_DISPLAYNAME or ROLE_DESCRIPTION.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ROLEID() As System.Guid
        Get
            Return Me._ROLEID
        End Get
        Set
            If ((Me._ROLEID = value)  _
                        = false) Then
                Me._ROLEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(96) NOT NULL, so with CanBeNull:=false this column always has a string when a row
    ''' is loaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLE_DISPLAYNAME", DbType:="NVarChar(96) NOT NULL", CanBeNull:=false)> _
    Public Property ROLE_DISPLAYNAME() As String
        Get
            Return Me._ROLE_DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._ROLE_DISPLAYNAME, value) = false) Then
                Me._ROLE_DISPLAYNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLE_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
    Public Property ROLE_NAME() As String
        Get
            Return Me._ROLE_NAME
        End Get
        Set
            If (String.Equals(Me._ROLE_NAME, value) = false) Then
                Me._ROLE_NAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ROLE_DESCRIPTION allows NULL, unlike the other two ROLE_ text columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLE_DESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property ROLE_DESCRIPTION() As String
        Get
            Return Me._ROLE_DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._ROLE_DESCRIPTION, value) = false) Then
                Me._ROLE_DESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_USEPERSONALFILES", DbType:="Bit")> _
    Public Property IS_USEPERSONALFILES() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_USEPERSONALFILES
        End Get
        Set
            If (Me._IS_USEPERSONALFILES.Equals(value) = false) Then
                Me._IS_USEPERSONALFILES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UTC_OFFSET", DbType:="SmallInt")> _
    Public Property UTC_OFFSET() As System.Nullable(Of Short)
        Get
            Return Me._UTC_OFFSET
        End Get
        Set
            ' Nullable(Of Short).Equals compares the numbers. Example: with Nothing stored,
            ' setting 0 is a change and is stored, and setting 0 again is then skipped.
            If (Me._UTC_OFFSET.Equals(value) = false) Then
                Me._UTC_OFFSET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_VERIFIED", DbType:="Bit")> _
    Public Property IS_VERIFIED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_VERIFIED
        End Get
        Set
            ' IS_VERIFIED follows the same three-state rule as the other nullable Bit flags.
            If (Me._IS_VERIFIED.Equals(value) = false) Then
                Me._IS_VERIFIED = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RECORD_CREATOR is text that cannot be NULL, while LAST_EDITED_BY below allows NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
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
    
    ''' <summary>
    ''' Nothing is a legal value here, matching the nullable NVarChar(128) column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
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
    
End Class

''' <summary>
''' Maps a two-column table that pairs a TEAMID Guid with a USERID Guid. No key or uniqueness is
''' declared on this class, so nothing here prevents duplicate pairs, and both columns are NOT NULL
''' Guids with no Nothing state.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TEAM_USER")> _
Public Class TEAM_USER
    
    Private _TEAMID As System.Guid
    
    Private _USERID As System.Guid
    
    ''' <summary>
    ''' LINQ to SQL builds TEAM_USER instances through this argument-free constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property TEAMID() As System.Guid
        Get
            Return Me._TEAMID
        End Get
        Set
            ' With only two Guids per row, equal values leave the field unchanged, and any
            ' different Guid replaces it.
            If ((Me._TEAMID = value)  _
                        = false) Then
                Me._TEAMID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set
            If ((Me._USERID = value)  _
                        = false) Then
                Me._USERID = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' TEAM repeats the audit and status columns of USER (ACCESSORID through STATUS, RECORD_CREATOR,
''' LAST_EDITED_BY) as separate declarations, so a mapping change made to one class is not carried
''' over to the other.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TEAM")> _
Public Class TEAM
    
    Private _ACCESSORID As System.Guid
    
    Private _CREATE_DATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _STATUSNUM As Byte
    
    Private _TYPENUM As Byte
    
    Private _STATUS As String
    
    Private _TEAMID As System.Guid
    
    Private _DESCRIPTION As String
    
    ''' <summary>
    ''' ISDISPLAYED is Bit NOT NULL, so it is a plain Boolean that is False on a new instance,
    ''' unlike the nullable Bit flags of USER.
    ''' </summary>
    Private _ISDISPLAYED As Boolean
    
    Private _ISSYSTEM As Boolean
    
    ''' <summary>
    ''' DISPLAYED is NVarChar(3) NOT NULL text. Nothing here derives it from ISDISPLAYED, because
    ''' both columns are mapped independently.
    ''' </summary>
    Private _DISPLAYED As String
    
    ''' <summary>
    ''' SYSTEM_TEAM relates to ISSYSTEM in the same way, and this class keeps no link between them.
    ''' </summary>
    Private _SYSTEM_TEAM As String
    
    Private _RECORD_CREATOR As String
    
    Private _LAST_EDITED_BY As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            ' Date "=" ignores Kind here as well, so CREATE_DATE keeps the Kind it already holds
            ' when the ticks match.
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")> _
    Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM = value)  _
                        = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")> _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property STATUS() As String
        Get
            Return Me._STATUS
        End Get
        Set
            If (String.Equals(Me._STATUS, value) = false) Then
                Me._STATUS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Guid that TEAM_USER.TEAMID holds for this team's memberships is matched against this
    ''' column only through explicit joins.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property TEAMID() As System.Guid
        Get
            Return Me._TEAMID
        End Get
        Set
            If ((Me._TEAMID = value)  _
                        = false) Then
                Me._TEAMID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            ' DESCRIPTION allows NULL and up to 128 characters, and neither limit is checked
            ' before the value is assigned.
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")> _
    Public Property ISDISPLAYED() As Boolean
        Get
            Return Me._ISDISPLAYED
        End Get
        Set
            ' Boolean "=" comparison. Setting the stored value again leaves the field as it is.
            If ((Me._ISDISPLAYED = value)  _
                        = false) Then
                Me._ISDISPLAYED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSYSTEM", DbType:="Bit NOT NULL")> _
    Public Property ISSYSTEM() As Boolean
        Get
            Return Me._ISSYSTEM
        End Get
        Set
            If ((Me._ISSYSTEM = value)  _
                        = false) Then
                Me._ISSYSTEM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)> _
    Public Property DISPLAYED() As String
        Get
            Return Me._DISPLAYED
        End Get
        Set
            ' The ordinal comparison makes "Yes" and "yes" different values, so changing the case
            ' is stored.
            If (String.Equals(Me._DISPLAYED, value) = false) Then
                Me._DISPLAYED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYSTEM_TEAM", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)> _
    Public Property SYSTEM_TEAM() As String
        Get
            Return Me._SYSTEM_TEAM
        End Get
        Set
            ' SYSTEM_TEAM's three-character limit is checked only by the database when the row is
            ' written.
            If (String.Equals(Me._SYSTEM_TEAM, value) = false) Then
                Me._SYSTEM_TEAM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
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
    
End Class

''' <summary>
''' VRP_COLUMN maps rows that each carry a TABLEID Guid, a COLUMNID Guid, a nullable SmallInt
''' COLUMNLUID and two name strings. As with the other classes, no key or association is declared.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_COLUMN")> _
Public Class VRP_COLUMN
    
    Private _TABLEID As System.Guid
    
    Private _COLUMNID As System.Guid
    
    Private _COLUMNLUID As System.Nullable(Of Short)
    
    Private _COLUMNNAME As String
    
    Private _COLUMNDISPLAY As String
    
    ''' <summary>
    ''' Parameterless constructor that LINQ to SQL uses to create instances before filling their
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property TABLEID() As System.Guid
        Get
            Return Me._TABLEID
        End Get
        Set
            If ((Me._TABLEID = value)  _
                        = false) Then
                Me._TABLEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set
            If ((Me._COLUMNID = value)  _
                        = false) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' COLUMNLUID is a nullable Short, so Nothing stands for NULL and a numeric value lies between
    ''' -32768 and 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt")> _
    Public Property COLUMNLUID() As System.Nullable(Of Short)
        Get
            Return Me._COLUMNLUID
        End Get
        Set
            ' Nothing and 0 are different values under Nullable.Equals, so changing one to the
            ' other is stored.
            If (Me._COLUMNLUID.Equals(value) = false) Then
                Me._COLUMNLUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNNAME, value) = false) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' COLUMNDISPLAY allows up to 192 characters, three times the 64 of COLUMNNAME. Both limits are
    ''' enforced only by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNDISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)> _
    Public Property COLUMNDISPLAY() As String
        Get
            Return Me._COLUMNDISPLAY
        End Get
        Set
            ' Ordinal and case-sensitive comparison. Setting the same display string again skips
            ' the write.
            If (String.Equals(Me._COLUMNDISPLAY, value) = false) Then
                Me._COLUMNDISPLAY = value
            End If
        End Set
    End Property
    
End Class
