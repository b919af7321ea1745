' Carries one row of an activity-series query result as seven values: an identifier, creation and
' edit dates, three user identifiers and a Bit flag, each able to hold Nothing. Each
' ColumnAttribute pairs a column name with a private Storage field, and LINQ to SQL fills those
' fields directly when it reads rows. Setters compare before assigning and raise no notifications,
' so an instance simply holds the values read or assigned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_ACTIVITYSERIESResult
    
    Private _ACTIVITYSERIESACTIVITYSERIESID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESCreateDate As System.Nullable(Of Date)
    
    Private _ACTIVITYSERIESCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESEditDate As System.Nullable(Of Date)
    
    Private _ACTIVITYSERIESEDITUSERID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESMANAGEUSERID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESPrivate As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create one instance per row before
    ''' writing the Storage fields; it only calls the Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The first column is written "ACTIVITYSERIES ACTIVITYSERIESID" while the others begin
    ''' "ACTIVITY SERIES", so Name must match each result column exactly for LINQ to SQL to fill the
    ''' field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYSERIES ACTIVITYSERIESID", Storage:="_ACTIVITYSERIESACTIVITYSERIESID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESACTIVITYSERIESID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESACTIVITYSERIESID
        End Get
        Set
            ' Nullable(Of Guid).Equals is True when both sides are Nothing or hold the same Guid,
            ' so reassigning the current identifier leaves the field untouched.
            If (Me._ACTIVITYSERIESACTIVITYSERIESID.Equals(value) = false) Then
                Me._ACTIVITYSERIESACTIVITYSERIESID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES Create Date", Storage:="_ACTIVITYSERIESCreateDate", DbType:="DateTime")>  _
    Public Property ACTIVITYSERIESCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYSERIESCreateDate
        End Get
        Set
            If (Me._ACTIVITYSERIESCreateDate.Equals(value) = false) Then
                Me._ACTIVITYSERIESCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES CREATEUSERID", Storage:="_ACTIVITYSERIESCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESCREATEUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESCREATEUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CreateDate and EditDate are stored independently; nothing here requires the edit date to be
    ''' later or sets it when other properties change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES Edit Date", Storage:="_ACTIVITYSERIESEditDate", DbType:="DateTime")>  _
    Public Property ACTIVITYSERIESEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYSERIESEditDate
        End Get
        Set
            If (Me._ACTIVITYSERIESEditDate.Equals(value) = false) Then
                Me._ACTIVITYSERIESEditDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' One of three user identifiers; each is a separate Guid column, and the class does not relate
    ''' them to one another.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES EDITUSERID", Storage:="_ACTIVITYSERIESEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESEDITUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESEDITUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESEDITUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES MANAGEUSERID", Storage:="_ACTIVITYSERIESMANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESMANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESMANAGEUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESMANAGEUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESMANAGEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean): Nothing for a NULL column, otherwise True or False, and
    ''' assigning False over Nothing counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES Private", Storage:="_ACTIVITYSERIESPrivate", DbType:="Bit")>  _
    Public Property ACTIVITYSERIESPrivate() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYSERIESPrivate
        End Get
        Set
            If (Me._ACTIVITYSERIESPrivate.Equals(value) = false) Then
                Me._ACTIVITYSERIESPrivate = value
            End If
        End Set
    End Property

End Class
