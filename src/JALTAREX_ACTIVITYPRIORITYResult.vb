' Carries one row of an activity-priority query result between LINQ to SQL and the application as
' seven values, each able to hold Nothing. Each property's ColumnAttribute pairs a database column
' name, which may contain spaces, with a private Storage field. LINQ to SQL therefore writes
' straight into the fields when it reads a row, and the setters run only when other code assigns.
' The class has no TableAttribute and raises no change notifications; a setter replaces its field
' only when the new value differs.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_ACTIVITYPRIORITYResult
    
    Private _ACTIVITYPRIORITIESCreateDate As System.Nullable(Of Date)
    
    Private _ACTIVITYPRIORITIESDESCRIPTION As String
    
    Private _ACTIVITYPRIORITIESEditDate As System.Nullable(Of Date)
    
    Private _ACTIVITYPRIORITIESEnabled As System.Nullable(Of Boolean)
    
    Private _ACTIVITYPRIORITIESPriorityName As String
    
    Private _ACTIVITYPRIORITYACTIVITYPRIORITYGUID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYPRIORITYACTIVITYPRIORITYID As System.Nullable(Of Byte)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create one instance per result row before
    ''' filling the Storage fields; it does nothing beyond the Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The column name "ACTIVITY PRIORITIES Create Date" contains spaces, so Name gives it verbatim
    ''' while the property name drops them; a NULL in the column leaves the field as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PRIORITIES Create Date", Storage:="_ACTIVITYPRIORITIESCreateDate", DbType:="DateTime")>  _
    Public Property ACTIVITYPRIORITIESCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYPRIORITIESCreateDate
        End Get
        Set
            ' Nullable.Equals counts two Nothing values as equal and otherwise compares the dates,
            ' so assigning the same date again skips the write; nothing else happens in either
            ' case.
            If (Me._ACTIVITYPRIORITIESCreateDate.Equals(value) = false) Then
                Me._ACTIVITYPRIORITIESCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(64) describes the column only; the setter takes strings of any length, so a
    ''' 100-character value is kept whole in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PRIORITIES DESCRIPTION", Storage:="_ACTIVITYPRIORITIESDESCRIPTION", DbType:="NVarChar(64)")>  _
    Public Property ACTIVITYPRIORITIESDESCRIPTION() As String
        Get
            Return Me._ACTIVITYPRIORITIESDESCRIPTION
        End Get
        Set
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on both
            ' sides: replacing "abc" with "ABC" assigns, while replacing Nothing with Nothing does
            ' not.
            If (String.Equals(Me._ACTIVITYPRIORITIESDESCRIPTION, value) = false) Then
                Me._ACTIVITYPRIORITIESDESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PRIORITIES Edit Date", Storage:="_ACTIVITYPRIORITIESEditDate", DbType:="DateTime")>  _
    Public Property ACTIVITYPRIORITIESEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYPRIORITIESEditDate
        End Get
        Set
            If (Me._ACTIVITYPRIORITIESEditDate.Equals(value) = false) Then
                Me._ACTIVITYPRIORITIESEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PRIORITIES Enabled", Storage:="_ACTIVITYPRIORITIESEnabled", DbType:="Bit")>  _
    Public Property ACTIVITYPRIORITIESEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYPRIORITIESEnabled
        End Get
        Set
            If (Me._ACTIVITYPRIORITIESEnabled.Equals(value) = false) Then
                Me._ACTIVITYPRIORITIESEnabled = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PRIORITIES Priority Name", Storage:="_ACTIVITYPRIORITIESPriorityName", DbType:="NVarChar(64)")>  _
    Public Property ACTIVITYPRIORITIESPriorityName() As String
        Get
            Return Me._ACTIVITYPRIORITIESPriorityName
        End Get
        Set
            If (String.Equals(Me._ACTIVITYPRIORITIESPriorityName, value) = false) Then
                Me._ACTIVITYPRIORITIESPriorityName = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYPRIORITY ACTIVITYPRIORITYGUID", Storage:="_ACTIVITYPRIORITYACTIVITYPRIORITYGUID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYPRIORITYACTIVITYPRIORITYGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYPRIORITYACTIVITYPRIORITYGUID
        End Get
        Set
            If (Me._ACTIVITYPRIORITYACTIVITYPRIORITYGUID.Equals(value) = false) Then
                Me._ACTIVITYPRIORITYACTIVITYPRIORITYGUID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt holds 0 to 255, the same range as Byte, so every stored value fits the property
    ''' without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYPRIORITY ACTIVITYPRIORITYID", Storage:="_ACTIVITYPRIORITYACTIVITYPRIORITYID", DbType:="TinyInt")>  _
    Public Property ACTIVITYPRIORITYACTIVITYPRIORITYID() As System.Nullable(Of Byte)
        Get
            Return Me._ACTIVITYPRIORITYACTIVITYPRIORITYID
        End Get
        Set
            If (Me._ACTIVITYPRIORITYACTIVITYPRIORITYID.Equals(value) = false) Then
                Me._ACTIVITYPRIORITYACTIVITYPRIORITYID = value
            End If
        End Set
    End Property

End Class
