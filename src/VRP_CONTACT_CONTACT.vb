' Maps each row of dbo.VRP_CONTACT_CONTACT onto one object through LINQ to SQL attributes, with
' one property per column and each property backed by the private field named in its Storage
' setting. When LINQ to SQL reads a row, it writes those fields directly, so the setters run only
' when calling code assigns a value. Each setter stores the new value only if it differs from the
' current one, and raises no change events. The class holds no logic beyond this, and its
' properties can be set in any order.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column is marked IsPrimaryKey, so LINQ to SQL can return these objects from queries but
''' treats them as read-only and does not track them for inserts or updates.
''' </summary>
<Table(Name:="dbo.VRP_CONTACT_CONTACT")> Public Class VRP_CONTACT_CONTACT
    ''' <summary>
    ''' Each field is the Storage target of one Column attribute below, so renaming a field means
    ''' changing the matching Storage string too, or the mapping fails.
    ''' </summary>
    Private _CONTACTID1 As System.Guid
    Private _CONTACTID2 As System.Guid
    Private _CreateDate As System.DateTime
    Private _CREATEUSERID As System.Guid
    Private _Details As String
    ''' <summary>
    ''' Nullable types are used here because the Edit Date and EDITUSERID columns allow NULL, and
    ''' Nothing stands for a NULL in the row.
    ''' </summary>
    Private _EditDate As System.Nullable(Of System.DateTime)
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    Private _LastEditedBy As String
    Private _RecordCreator As String
    Private _Relationship As String
    Private _RelationshipFrom As String
    ''' <summary>
    ''' Nothing is set here, so every field starts at its type's default value until a query or
    ''' calling code fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    <Column(Storage:="_CONTACTID1", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTID1() As System.Guid
        Get
            Return Me._CONTACTID1
        End Get
        Set(ByVal value As System.Guid)
            ' Guid equality compares all 16 bytes, so assigning the value already held leaves the
            ' field untouched and skips the write.
            If ((Me._CONTACTID1 = value) = False) Then
                Me._CONTACTID1 = value
            End If
        End Set
    End Property
    <Column(Storage:="_CONTACTID2", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTID2() As System.Guid
        Get
            Return Me._CONTACTID2
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID2 = value) = False) Then
                Me._CONTACTID2 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column name contains a space, so Name gives the database spelling while the property
    ''' keeps a valid identifier.
    ''' </summary>
    <Column(Name:="Create Date", Storage:="_CreateDate", DbType:="DateTime NOT NULL")> Public Property CreateDate() As System.DateTime
        Get
            Return Me._CreateDate
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._CreateDate = value) = False) Then
                Me._CreateDate = value
            End If
        End Set
    End Property
    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CREATEUSERID = value) = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' UpdateCheck.Never leaves this NVarChar(MAX) column out of LINQ to SQL's
    ''' optimistic-concurrency comparison.
    ''' </summary>
    <Column(Storage:="_Details", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> Public Property Details() As String
        Get
            Return Me._Details
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal and compares
            ' case-sensitively and ordinally, so changing "Friend" to "friend" counts as a change
            ' and is stored.
            If (String.Equals(Me._Details, value) = False) Then
                Me._Details = value
            End If
        End Set
    End Property
    <Column(Name:="Edit Date", Storage:="_EditDate", DbType:="DateTime")> Public Property EditDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me._EditDate
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            ' Nullable Equals treats two empty values as equal, while an empty value against a set
            ' date is unequal, so clearing a set Edit Date does assign Nothing.
            If (Me._EditDate.Equals(value) = False) Then
                Me._EditDate = value
            End If
        End Set
    End Property
    <Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._EDITUSERID.Equals(value) = False) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
    <Column(Name:="Last Edited By", Storage:="_LastEditedBy", DbType:="NVarChar(128)")> Public Property LastEditedBy() As String
        Get
            Return Me._LastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LastEditedBy, value) = False) Then
                Me._LastEditedBy = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL that this string column never holds NULL, although the
    ''' setter itself still accepts Nothing.
    ''' </summary>
    <Column(Name:="Record Creator", Storage:="_RecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> Public Property RecordCreator() As String
        Get
            Return Me._RecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RecordCreator, value) = False) Then
                Me._RecordCreator = value
            End If
        End Set
    End Property
    <Column(Storage:="_Relationship", DbType:="NVarChar(128)")> Public Property Relationship() As String
        Get
            Return Me._Relationship
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Relationship, value) = False) Then
                Me._Relationship = value
            End If
        End Set
    End Property
    <Column(Name:="Relationship From", Storage:="_RelationshipFrom", DbType:="NVarChar(128)")> Public Property RelationshipFrom() As String
        Get
            Return Me._RelationshipFrom
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RelationshipFrom, value) = False) Then
                Me._RelationshipFrom = value
            End If
        End Set
    End Property
End Class
