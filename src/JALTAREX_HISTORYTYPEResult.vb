' Carries one history-type row from a LINQ to SQL query: three Short codes, one Guid, a name and
' description, creation and edit dates, and four Bit flags. Id columns carry a "HISTORYTYPE"
' prefix while the others carry "HISTORY TYPES", and the Name strings keep each prefix as written.
' Column Storage lets LINQ to SQL fill the private fields directly, and each setter assigns only
' when the new value differs. Each field changes only through its own setter, so the three codes
' and the Guid never update one another.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_HISTORYTYPEResult
    ''' <summary>
    ''' Active, Custom, ISDEFAULT and Recordable are Bit columns mapped to Nullable(Of Boolean),
    ''' each True, False or Nothing.
    ''' </summary>
    Private _HISTORYTYPESActive As System.Nullable(Of Boolean)
    ''' <summary>
    ''' A SmallInt code held as Short; it is separate from HISTORYTYPEHISTORYTYPEID, and setting one
    ''' never changes the other.
    ''' </summary>
    Private _HISTORYTYPEACTIVITYTYPEID As System.Nullable(Of Short)
    Private _HISTORYTYPESCreatedOn As System.Nullable(Of Date)
    Private _HISTORYTYPESCustom As System.Nullable(Of Boolean)
    Private _HISTORYTYPESDESCRIPTION As String
    Private _HISTORYTYPESEditedOn As System.Nullable(Of Date)
    ''' <summary>
    ''' The type-group code is also a Short, so it compares with the other two codes without
    ''' widening.
    ''' </summary>
    Private _HISTORYTYPEHISTORYTYPEGROUPID As System.Nullable(Of Short)
    ''' <summary>
    ''' The type carries both a Short id and a Guid. JALTAREX_HISTORYResult.HISTORYHISTORYTYPEID is a
    ''' Short, so it pairs with HISTORYTYPEHISTORYTYPEID, not with this Guid.
    ''' </summary>
    Private _HISTORYTYPEHISTORYTYPEGUID As System.Nullable(Of System.Guid)
    Private _HISTORYTYPEHISTORYTYPEID As System.Nullable(Of Short)
    Private _HISTORYTYPESISDEFAULT As System.Nullable(Of Boolean)
    ''' <summary>
    ''' Name is NVarChar(64), the shortest string column here, half the width of DESCRIPTION.
    ''' </summary>
    Private _HISTORYTYPESName As String
    Private _HISTORYTYPESRecordable As System.Nullable(Of Boolean)

    '''<summary>
    '''Maps to HISTORY TYPES Active
    '''</summary>
    <Column(Name:="HISTORY TYPES Active", Storage:="_HISTORYTYPESActive", DbType:="Bit")> _
    Public Property HISTORYTYPESActive() As System.Nullable(Of Boolean)
        Get
            ' Returns Nothing when the Active column was NULL; test HasValue before reading Value,
            ' which throws on Nothing.
            Return Me._HISTORYTYPESActive
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._HISTORYTYPESActive.Equals(value) = False) Then
                Me._HISTORYTYPESActive = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORYTYPE ACTIVITYTYPEID
    '''</summary>
    <Column(Name:="HISTORYTYPE ACTIVITYTYPEID", Storage:="_HISTORYTYPEACTIVITYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEACTIVITYTYPEID() As System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEACTIVITYTYPEID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Numeric compare: 3 over 3 skips and 3 over 4 assigns; no check ties the code to any
            ' activity type.
            If (Me._HISTORYTYPEACTIVITYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES Created On
    '''</summary>
    <Column(Name:="HISTORY TYPES Created On", Storage:="_HISTORYTYPESCreatedOn", DbType:="DateTime")> _
    Public Property HISTORYTYPESCreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYTYPESCreatedOn
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Creation date follows the DateTime rule: ticks decide equality, so a one-millisecond
            ' change is stored.
            If (Me._HISTORYTYPESCreatedOn.Equals(value) = False) Then
                Me._HISTORYTYPESCreatedOn = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES Custom
    '''</summary>
    <Column(Name:="HISTORY TYPES Custom", Storage:="_HISTORYTYPESCustom", DbType:="Bit")> _
    Public Property HISTORYTYPESCustom() As System.Nullable(Of Boolean)
        Get
            Return Me._HISTORYTYPESCustom
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nothing over False assigns because the two differ; False over False leaves the field
            ' as it was.
            If (Me._HISTORYTYPESCustom.Equals(value) = False) Then
                Me._HISTORYTYPESCustom = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES DESCRIPTION
    '''</summary>
    <Column(Name:="HISTORY TYPES DESCRIPTION", Storage:="_HISTORYTYPESDESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property HISTORYTYPESDESCRIPTION() As String
        Get
            Return Me._HISTORYTYPESDESCRIPTION
        End Get
        Set(ByVal value As String)
            ' DESCRIPTION is NVarChar(128); the ordinal compare makes "a" and "A" different, so a
            ' case-only edit is stored.
            If (String.Equals(Me._HISTORYTYPESDESCRIPTION, value) = False) Then
                Me._HISTORYTYPESDESCRIPTION = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES Edited On
    '''</summary>
    <Column(Name:="HISTORY TYPES Edited On", Storage:="_HISTORYTYPESEditedOn", DbType:="DateTime")> _
    Public Property HISTORYTYPESEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYTYPESEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._HISTORYTYPESEditedOn.Equals(value) = False) Then
                Me._HISTORYTYPESEditedOn = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORYTYPE HISTORYTYPEGROUPID
    '''</summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEGROUPID", Storage:="_HISTORYTYPEHISTORYTYPEGROUPID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEHISTORYTYPEGROUPID() As System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Group code comparison works like the other Short ids: equal numbers skip, different
            ' numbers or a switch to Nothing assign.
            If (Me._HISTORYTYPEHISTORYTYPEGROUPID.Equals(value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORYTYPE HISTORYTYPEGUID
    '''</summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEGUID", Storage:="_HISTORYTYPEHISTORYTYPEGUID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYTYPEHISTORYTYPEGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGUID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Only an identical Guid skips the store; no check compares it with
            ' HISTORYTYPEHISTORYTYPEID.
            If (Me._HISTORYTYPEHISTORYTYPEGUID.Equals(value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEGUID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORYTYPE HISTORYTYPEID
    '''</summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEID", Storage:="_HISTORYTYPEHISTORYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEHISTORYTYPEID() As System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEHISTORYTYPEID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Short equality: 7 over 7 skips and 7 over 8 assigns; Nothing over 7 stores Nothing.
            If (Me._HISTORYTYPEHISTORYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES ISDEFAULT
    '''</summary>
    <Column(Name:="HISTORY TYPES ISDEFAULT", Storage:="_HISTORYTYPESISDEFAULT", DbType:="Bit")> _
    Public Property HISTORYTYPESISDEFAULT() As System.Nullable(Of Boolean)
        Get
            Return Me._HISTORYTYPESISDEFAULT
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' The flag is kept per object; setting it on one instance leaves ISDEFAULT on every
            ' other instance as it was.
            If (Me._HISTORYTYPESISDEFAULT.Equals(value) = False) Then
                Me._HISTORYTYPESISDEFAULT = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES Name
    '''</summary>
    <Column(Name:="HISTORY TYPES Name", Storage:="_HISTORYTYPESName", DbType:="NVarChar(64)")> _
    Public Property HISTORYTYPESName() As String
        Get
            Return Me._HISTORYTYPESName
        End Get
        Set(ByVal value As String)
            ' The setter does not cut a name longer than the 64 characters of the column; the
            ' value is stored as given.
            If (String.Equals(Me._HISTORYTYPESName, value) = False) Then
                Me._HISTORYTYPESName = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY TYPES Recordable
    '''</summary>
    <Column(Name:="HISTORY TYPES Recordable", Storage:="_HISTORYTYPESRecordable", DbType:="Bit")> _
    Public Property HISTORYTYPESRecordable() As System.Nullable(Of Boolean)
        Get
            Return Me._HISTORYTYPESRecordable
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Recordable follows the other Bit flags: True, False and Nothing are three distinct
            ' values in the compare.
            If (Me._HISTORYTYPESRecordable.Equals(value) = False) Then
                Me._HISTORYTYPESRecordable = value
            End If
        End Set
    End Property
End Class
