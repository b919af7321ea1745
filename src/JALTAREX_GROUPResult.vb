' Carries one group row from a LINQ to SQL query: address, name and description, audit users and
' dates, two Bit flags, a hierarchy level, and Guids for the group, its parent and a query
' version. Each Column attribute gives the result column name, spaces included, and its Storage
' names the private field, so LINQ to SQL writes values into the fields without calling the
' setters. A setter called by other code assigns only when the value differs and does nothing
' else, so no change event is raised. The class has no Table attribute and marks no column
' IsPrimaryKey.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUPResult

    ''' <summary>
    ''' Every field starts as Nothing; a NULL column leaves it Nothing, which is why each value-type
    ''' field below is Nullable.
    ''' </summary>
    Private _GROUPAddress1 As String
    Private _GROUPAddress2 As String
    Private _GROUPAddress3 As String
    Private _GROUPCity As String
    Private _GROUPCountry As String
    ''' <summary>
    ''' Nullable(Of Date) lets a NULL DateTime column read back as Nothing; HasValue tells a missing
    ''' date from a real one.
    ''' </summary>
    Private _GROUPCreateDate As System.Nullable(Of Date)
    Private _GROUPEditDate As System.Nullable(Of Date)
    Private _GROUPGroupDescription As String
    Private _GROUPGroupName As String
    ''' <summary>
    ''' GROUPID and PARENTGROUPID share the Nullable(Of Guid) type, so the parent id of one row
    ''' compares directly with the group id of another row.
    ''' </summary>
    Private _GROUPGROUPID As System.Nullable(Of System.Guid)
    ''' <summary>
    ''' A Bit column maps to Nullable(Of Boolean), giving three states: True, False and Nothing for
    ''' NULL.
    ''' </summary>
    Private _GROUPHasSubgroups As System.Nullable(Of Boolean)
    ''' <summary>
    ''' Int maps to Nullable(Of Integer), so the level can hold any 32-bit value or Nothing; this
    ''' class sets no narrower range.
    ''' </summary>
    Private _GROUPHierarchyLevel As System.Nullable(Of Integer)
    Private _GROUPImportDate As System.Nullable(Of Date)
    Private _GROUPLastEditedBy As String
    Private _GROUPPARENTGROUPID As System.Nullable(Of System.Guid)
    Private _GROUPPrivateGroup As System.Nullable(Of Boolean)
    Private _GROUPQUERYVERSIONID As System.Nullable(Of System.Guid)
    Private _GROUPRecordCreator As String
    Private _GROUPRecordManager As String
    Private _GROUPState As String
    Private _GROUPZIPCode As String

    '''<summary>
    '''Maps to GROUP Address 1
    '''</summary>
    <Column(Name:="GROUP Address 1", Storage:="_GROUPAddress1", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress1() As String
        Get
            ' The getter hands back the stored string as it is, with no trimming or default, so a
            ' NULL column gives Nothing here.
            Return Me._GROUPAddress1
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and treats two Nothing values as equal:
            ' "Main" over "Main" or Nothing over Nothing skips the write, while "main" over "Main"
            ' differs by case and is stored.
            If (String.Equals(Me._GROUPAddress1, value) = False) Then
                ' No length check runs here; a string longer than the NVarChar(256) of the column
                ' is kept in the field unchanged.
                Me._GROUPAddress1 = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Address 2
    '''</summary>
    <Column(Name:="GROUP Address 2", Storage:="_GROUPAddress2", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress2() As String
        Get
            Return Me._GROUPAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPAddress2, value) = False) Then
                Me._GROUPAddress2 = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Address 3
    '''</summary>
    <Column(Name:="GROUP Address 3", Storage:="_GROUPAddress3", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress3() As String
        Get
            Return Me._GROUPAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPAddress3, value) = False) Then
                Me._GROUPAddress3 = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP City
    '''</summary>
    <Column(Name:="GROUP City", Storage:="_GROUPCity", DbType:="NVarChar(256)")> _
    Public Property GROUPCity() As String
        Get
            Return Me._GROUPCity
        End Get
        Set(ByVal value As String)
            ' City, state, ZIP and country follow the same pattern as the address lines, each
            ' NVarChar(256) and compared case-sensitively.
            If (String.Equals(Me._GROUPCity, value) = False) Then
                Me._GROUPCity = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Country
    '''</summary>
    <Column(Name:="GROUP Country", Storage:="_GROUPCountry", DbType:="NVarChar(256)")> _
    Public Property GROUPCountry() As String
        Get
            Return Me._GROUPCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPCountry, value) = False) Then
                Me._GROUPCountry = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Create Date
    '''</summary>
    <Column(Name:="GROUP Create Date", Storage:="_GROUPCreateDate", DbType:="DateTime")> _
    Public Property GROUPCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._GROUPCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals boxes its argument: Nothing against Nothing counts as
            ' equal, and Nothing against a date is unequal, so the first real date set is always
            ' stored.
            If (Me._GROUPCreateDate.Equals(value) = False) Then
                Me._GROUPCreateDate = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Edit Date
    '''</summary>
    <Column(Name:="GROUP Edit Date", Storage:="_GROUPEditDate", DbType:="DateTime")> _
    Public Property GROUPEditDate() As System.Nullable(Of Date)
        Get
            Return Me._GROUPEditDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' DateTime equality compares ticks, so two edit dates that differ by one millisecond
            ' are unequal and the incoming one is stored.
            If (Me._GROUPEditDate.Equals(value) = False) Then
                Me._GROUPEditDate = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Group Description
    '''</summary>
    <Column(Name:="GROUP Group Description", Storage:="_GROUPGroupDescription", DbType:="NVarChar(128)")> _
    Public Property GROUPGroupDescription() As String
        Get
            Return Me._GROUPGroupDescription
        End Get
        Set(ByVal value As String)
            ' Description is NVarChar(128), half the width of the address columns, and like them
            ' the setter enforces no limit.
            If (String.Equals(Me._GROUPGroupDescription, value) = False) Then
                Me._GROUPGroupDescription = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Group Name
    '''</summary>
    <Column(Name:="GROUP Group Name", Storage:="_GROUPGroupName", DbType:="NVarChar(128)")> _
    Public Property GROUPGroupName() As String
        Get
            Return Me._GROUPGroupName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPGroupName, value) = False) Then
                Me._GROUPGroupName = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP GROUPID
    '''</summary>
    <Column(Name:="GROUP GROUPID", Storage:="_GROUPGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPGROUPID() As System.Nullable(Of System.Guid)
        Get
            ' Returns Nothing until a value is materialized or set; read Value only after HasValue
            ' is True, since Value on Nothing throws.
            Return Me._GROUPGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' A Guid is compared across all its bytes, so only an identical id skips the
            ' assignment.
            If (Me._GROUPGROUPID.Equals(value) = False) Then
                Me._GROUPGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Has Subgroups
    '''</summary>
    <Column(Name:="GROUP Has Subgroups", Storage:="_GROUPHasSubgroups", DbType:="Bit")> _
    Public Property GROUPHasSubgroups() As System.Nullable(Of Boolean)
        Get
            Return Me._GROUPHasSubgroups
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' In Boolean? equality Nothing and False differ, so setting Nothing over a stored
            ' False assigns, and False over False does not.
            If (Me._GROUPHasSubgroups.Equals(value) = False) Then
                Me._GROUPHasSubgroups = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Hierarchy Level
    '''</summary>
    <Column(Name:="GROUP Hierarchy Level", Storage:="_GROUPHierarchyLevel", DbType:="Int")> _
    Public Property GROUPHierarchyLevel() As System.Nullable(Of Integer)
        Get
            Return Me._GROUPHierarchyLevel
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' The numbers are compared directly: 2 over 2 skips, 2 over 3 assigns; the level is
            ' not checked against the level of the parent or against HasSubgroups.
            If (Me._GROUPHierarchyLevel.Equals(value) = False) Then
                Me._GROUPHierarchyLevel = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Import Date
    '''</summary>
    <Column(Name:="GROUP Import Date", Storage:="_GROUPImportDate", DbType:="DateTime")> _
    Public Property GROUPImportDate() As System.Nullable(Of Date)
        Get
            Return Me._GROUPImportDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._GROUPImportDate.Equals(value) = False) Then
                Me._GROUPImportDate = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Last Edited By
    '''</summary>
    <Column(Name:="GROUP Last Edited By", Storage:="_GROUPLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property GROUPLastEditedBy() As String
        Get
            Return Me._GROUPLastEditedBy
        End Get
        Set(ByVal value As String)
            ' Last Edited By, Record Creator and Record Manager are NVarChar(128) strings, stored
            ' without any check of format.
            If (String.Equals(Me._GROUPLastEditedBy, value) = False) Then
                Me._GROUPLastEditedBy = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP PARENTGROUPID
    '''</summary>
    <Column(Name:="GROUP PARENTGROUPID", Storage:="_GROUPPARENTGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPPARENTGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPPARENTGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Setting the parent id changes only this field; GROUPHierarchyLevel and
            ' GROUPHasSubgroups stay as they were until set on their own.
            If (Me._GROUPPARENTGROUPID.Equals(value) = False) Then
                Me._GROUPPARENTGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Private Group
    '''</summary>
    <Column(Name:="GROUP Private Group", Storage:="_GROUPPrivateGroup", DbType:="Bit")> _
    Public Property GROUPPrivateGroup() As System.Nullable(Of Boolean)
        Get
            Return Me._GROUPPrivateGroup
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' PrivateGroup is another three-state Bit flag; a NULL column and an explicit Nothing
            ' both leave it without a value.
            If (Me._GROUPPrivateGroup.Equals(value) = False) Then
                Me._GROUPPrivateGroup = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP QUERYVERSIONID
    '''</summary>
    <Column(Name:="GROUP QUERYVERSIONID", Storage:="_GROUPQUERYVERSIONID", DbType:="UniqueIdentifier")> _
    Public Property GROUPQUERYVERSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPQUERYVERSIONID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' This version Guid is a plain field; nothing in this class looks it up or ties it to
            ' another result type.
            If (Me._GROUPQUERYVERSIONID.Equals(value) = False) Then
                Me._GROUPQUERYVERSIONID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Record Creator
    '''</summary>
    <Column(Name:="GROUP Record Creator", Storage:="_GROUPRecordCreator", DbType:="NVarChar(128)")> _
    Public Property GROUPRecordCreator() As String
        Get
            Return Me._GROUPRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPRecordCreator, value) = False) Then
                Me._GROUPRecordCreator = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP Record Manager
    '''</summary>
    <Column(Name:="GROUP Record Manager", Storage:="_GROUPRecordManager", DbType:="NVarChar(128)")> _
    Public Property GROUPRecordManager() As String
        Get
            Return Me._GROUPRecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPRecordManager, value) = False) Then
                Me._GROUPRecordManager = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP State
    '''</summary>
    <Column(Name:="GROUP State", Storage:="_GROUPState", DbType:="NVarChar(256)")> _
    Public Property GROUPState() As String
        Get
            Return Me._GROUPState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GROUPState, value) = False) Then
                Me._GROUPState = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP ZIP Code
    '''</summary>
    <Column(Name:="GROUP ZIP Code", Storage:="_GROUPZIPCode", DbType:="NVarChar(256)")> _
    Public Property GROUPZIPCode() As String
        Get
            Return Me._GROUPZIPCode
        End Get
        Set(ByVal value As String)
            ' ZIP Code is held as a string, so leading zeros and letters survive; no format check
            ' runs before the store.
            If (String.Equals(Me._GROUPZIPCode, value) = False) Then
                Me._GROUPZIPCode = value
            End If
        End Set
    End Property
End Class
