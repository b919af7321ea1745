' Maps rows of the dbo.VRP_GROUP table to objects through LINQ to SQL attributes. Each public
' property carries a Column attribute that names its database column, its SQL type and a Storage
' field. LINQ to SQL fills those private fields directly when it builds objects from query
' results, so the setters run only when application code assigns a value. Every setter first
' compares the incoming value with the stored one and writes the field only when they differ. No
' events are raised and no other state is touched.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No Column in this class sets IsPrimaryKey. LINQ to SQL can therefore return these rows from
''' DataContext queries, but it refuses to insert, update or delete them through SubmitChanges.
''' </summary>
<Table(Name:="dbo.VRP_GROUP")> _
Public Class VRP_GROUP
#Region "Fields"

    ''' <summary>
    ''' Each field name here is repeated as a Storage string in a Column attribute. Renaming a field
    ''' without changing that string breaks the mapping at runtime, not at compile time.
    ''' </summary>
    Private _GROUPAddress1 As String
    Private _GROUPAddress2 As String
    Private _GROUPAddress3 As String
    Private _GROUPCity As String
    Private _GROUPCountry As String
    ''' <summary>
    ''' This is a non-nullable Date, so it holds Date.MinValue (year 1) until it is assigned. That
    ''' value lies below the DateTime range of SQL Server, which starts in 1753.
    ''' </summary>
    Private _GROUPCreateDate As Date
    ''' <summary>
    ''' In the Nullable fields, Nothing carries a database NULL. HasValue is False for a row whose
    ''' column is NULL.
    ''' </summary>
    Private _GROUPEditDate As Nullable(Of Date)
    Private _GROUPGroupDescription As String
    Private _GROUPGroupName As String
    ''' <summary>
    ''' A Guid defaults to Guid.Empty, so an object created in code holds all zeros here until it is
    ''' assigned.
    ''' </summary>
    Private _GROUPGROUPID As Guid
    Private _GROUPHasSubgroups As Boolean
    Private _GROUPHierarchyLevel As Nullable(Of Integer)
    Private _GROUPImportDate As Nullable(Of Date)
    Private _GROUPLastEditedBy As String
    Private _GROUPPARENTGROUPID As Nullable(Of Guid)
    Private _GROUPPrivateGroup As Boolean
    Private _GROUPQUERYVERSIONID As Guid
    Private _GROUPRecordCreator As String
    Private _GROUPRecordManager As String
    Private _GROUPState As String
    Private _GROUPZIPCode As String

#End Region

#Region "Methods"

#End Region

#Region "Properties"

    ''' <summary>
    ''' The Name must match the column text exactly, spaces included. The 256 in the DbType is not
    ''' enforced by this class, so a longer string is kept in memory unchanged.
    ''' </summary>
    <Column(Name:="GROUP Address 1", Storage:="_GROUPAddress1", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress1() As String
        Get
            Return Me._GROUPAddress1
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal, case-sensitive and accepts Nothing. Two Nothing
            ' values count as equal, so no write happens. Nothing and "" count as different, so
            ' assigning "" to a null field stores "". "Main St" and "main st" differ, so the new
            ' casing is written.
            If ((String.Equals(Me._GROUPAddress1, value) = False)) Then
                Me._GROUPAddress1 = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Address 2", Storage:="_GROUPAddress2", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress2() As String
        Get
            Return Me._GROUPAddress2
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPAddress2, value) = False)) Then
                Me._GROUPAddress2 = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Address 3", Storage:="_GROUPAddress3", DbType:="NVarChar(256)")> _
    Public Property GROUPAddress3() As String
        Get
            Return Me._GROUPAddress3
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPAddress3, value) = False)) Then
                Me._GROUPAddress3 = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP City", Storage:="_GROUPCity", DbType:="NVarChar(256)")> _
    Public Property GROUPCity() As String
        Get
            Return Me._GROUPCity
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPCity, value) = False)) Then
                Me._GROUPCity = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Country", Storage:="_GROUPCountry", DbType:="NVarChar(256)")> _
    Public Property GROUPCountry() As String
        Get
            Return Me._GROUPCountry
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPCountry, value) = False)) Then
                Me._GROUPCountry = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime NOT NULL maps to a plain Date, so this property can never hold Nothing.
    ''' </summary>
    <Column(Name:="GROUP Create Date", Storage:="_GROUPCreateDate", DbType:="DateTime NOT NULL")> _
    Public Property GROUPCreateDate() As Date
        Get
            Return Me._GROUPCreateDate
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at Ticks and ignores Kind. A Utc value and a Local value
            ' with the same ticks compare as 0, so the field keeps its old Kind.
            If ((Date.Compare(Me._GROUPCreateDate, value) = 0) = False) Then
                Me._GROUPCreateDate = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Edit Date", Storage:="_GROUPEditDate", DbType:="DateTime")> _
    Public Property GROUPEditDate() As Nullable(Of Date)
        Get
            Return Me._GROUPEditDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal, so assigning Nothing to an empty
            ' field writes nothing. An empty value against one with a value compares unequal, and
            ' the field is written.
            If (Me._GROUPEditDate.Equals(value) = False) Then
                Me._GROUPEditDate = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Group Description", Storage:="_GROUPGroupDescription", DbType:="NVarChar(128)")> _
    Public Property GROUPGroupDescription() As String
        Get
            Return Me._GROUPGroupDescription
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPGroupDescription, value) = False)) Then
                Me._GROUPGroupDescription = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False declares the column never NULL to LINQ to SQL. The setter itself still
    ''' accepts Nothing and stores it.
    ''' </summary>
    <Column(Name:="GROUP Group Name", Storage:="_GROUPGroupName", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property GROUPGroupName() As String
        Get
            Return Me._GROUPGroupName
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPGroupName, value) = False)) Then
                Me._GROUPGroupName = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP GROUPID", Storage:="_GROUPGROUPID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property GROUPGROUPID() As Guid
        Get
            Return Me._GROUPGROUPID
        End Get
        Set(ByVal value As Guid)
            ' The Guid inequality compares all 16 bytes. Only an identical identifier skips the
            ' write.
            If (Me._GROUPGROUPID <> value) Then
                Me._GROUPGROUPID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit NOT NULL column maps to Boolean, whose default is False until a row is loaded or a
    ''' value is assigned.
    ''' </summary>
    <Column(Name:="GROUP Has Subgroups", Storage:="_GROUPHasSubgroups", DbType:="Bit NOT NULL")> _
    Public Property GROUPHasSubgroups() As Boolean
        Get
            Return Me._GROUPHasSubgroups
        End Get
        Set(ByVal value As Boolean)
            If (Me._GROUPHasSubgroups <> value) Then
                Me._GROUPHasSubgroups = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Int column is nullable, so a NULL level loads as Nothing rather than 0.
    ''' </summary>
    <Column(Name:="GROUP Hierarchy Level", Storage:="_GROUPHierarchyLevel", DbType:="Int")> _
    Public Property GROUPHierarchyLevel() As Nullable(Of Integer)
        Get
            Return Me._GROUPHierarchyLevel
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' The Nullable(Of Integer).Equals check compares both HasValue and the value. Changing
            ' 2 to 2 skips the write, while changing 2 to Nothing writes.
            If (Me._GROUPHierarchyLevel.Equals(value) = False) Then
                Me._GROUPHierarchyLevel = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Import Date", Storage:="_GROUPImportDate", DbType:="DateTime")> _
    Public Property GROUPImportDate() As Nullable(Of Date)
        Get
            Return Me._GROUPImportDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._GROUPImportDate.Equals(value) = False) Then
                Me._GROUPImportDate = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Last Edited By", Storage:="_GROUPLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property GROUPLastEditedBy() As String
        Get
            Return Me._GROUPLastEditedBy
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPLastEditedBy, value) = False)) Then
                Me._GROUPLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The parent identifier is a nullable UniqueIdentifier. Nothing here means the column is NULL,
    ''' which is distinct from Guid.Empty.
    ''' </summary>
    <Column(Name:="GROUP PARENTGROUPID", Storage:="_GROUPPARENTGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPPARENTGROUPID() As Nullable(Of Guid)
        Get
            Return Me._GROUPPARENTGROUPID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Nothing against Guid.Empty compares unequal, so switching between them always writes
            ' the field.
            If (Me._GROUPPARENTGROUPID.Equals(value) = False) Then
                Me._GROUPPARENTGROUPID = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Private Group", Storage:="_GROUPPrivateGroup", DbType:="Bit NOT NULL")> _
    Public Property GROUPPrivateGroup() As Boolean
        Get
            Return Me._GROUPPrivateGroup
        End Get
        Set(ByVal value As Boolean)
            If (Me._GROUPPrivateGroup <> value) Then
                Me._GROUPPrivateGroup = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a second UniqueIdentifier NOT NULL column, with the same all-zero default as the
    ''' group identifier field above.
    ''' </summary>
    <Column(Name:="GROUP QUERYVERSIONID", Storage:="_GROUPQUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property GROUPQUERYVERSIONID() As Guid
        Get
            Return Me._GROUPQUERYVERSIONID
        End Get
        Set(ByVal value As Guid)
            If (Me._GROUPQUERYVERSIONID <> value) Then
                Me._GROUPQUERYVERSIONID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Record Creator and Record Manager are NOT NULL NVarChar(128) columns with CanBeNull:=False.
    ''' Like Group Name, they accept Nothing in memory.
    ''' </summary>
    <Column(Name:="GROUP Record Creator", Storage:="_GROUPRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property GROUPRecordCreator() As String
        Get
            Return Me._GROUPRecordCreator
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPRecordCreator, value) = False)) Then
                Me._GROUPRecordCreator = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP Record Manager", Storage:="_GROUPRecordManager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property GROUPRecordManager() As String
        Get
            Return Me._GROUPRecordManager
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPRecordManager, value) = False)) Then
                Me._GROUPRecordManager = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The State and ZIP Code columns are nullable NVarChar(256), mapped the same way as the
    ''' address lines.
    ''' </summary>
    <Column(Name:="GROUP State", Storage:="_GROUPState", DbType:="NVarChar(256)")> _
    Public Property GROUPState() As String
        Get
            Return Me._GROUPState
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._GROUPState, value) = False)) Then
                Me._GROUPState = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP ZIP Code", Storage:="_GROUPZIPCode", DbType:="NVarChar(256)")> _
    Public Property GROUPZIPCode() As String
        Get
            Return Me._GROUPZIPCode
        End Get
        Set(ByVal value As String)
            ' The same ordinal, case-sensitive check applies here as for the other string
            ' properties, so "ab1" and "AB1" count as a change.
            If ((String.Equals(Me._GROUPZIPCode, value) = False)) Then
                Me._GROUPZIPCode = value
            End If
        End Set
    End Property

#End Region

End Class
