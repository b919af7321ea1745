' Maps each row of dbo.ACTIVITY_TYPE to an object for LINQ to SQL, using the same
' compare-then-assign properties over Storage-named backing fields. Its ACTIVITYTYPEID and
' NVarChar(64) type text have the same SQL types as ACTIVITYTYPEID and ACTIVITY_TYPE in the
' activity mapping, but no association attribute links the two classes, so any join between them
' must be written in the query.
Imports System.Data.Linq.Mapping

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACTIVITY_TYPE")>  _
Public Class ACTIVITY_TYPE
    
    Private _ACTIVITYTYPEGUID As System.Guid
    
    Private _ACTIVITY_TYPE1 As String
    
    ''' <summary>
    ''' SmallInt, held as a Short ranging from -32768 to 32767, matching the type id column of the
    ''' activity table.
    ''' </summary>
    Private _ACTIVITYTYPEID As Short
    
    Private _CREATE_DATE As Date
    
    Private _DESCRIPTION As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _IS_ACTIVE As Boolean
    
    Private _IS_CUSTOM As Boolean
    
    ''' <summary>
    ''' A NOT NULL Guid that stays Guid.Empty until assigned or loaded.
    ''' </summary>
    Private _REGARDING_PICKLISTID As System.Guid
    
    ''' <summary>
    ''' Text companions of IS_ACTIVE and IS_CUSTOM, held independently of those flags.
    ''' </summary>
    Private _ACTIVE As String
    
    Private _CUSTOM As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEGUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACTIVITYTYPEGUID As System.Guid
        Get
            Return Me._ACTIVITYTYPEGUID
        End Get
        Set
            If ((Me._ACTIVITYTYPEGUID = value)  _
                        = false) Then
                Me._ACTIVITYTYPEGUID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:="ACTIVITY_TYPE" maps this property to the ACTIVITY_TYPE column even though the
    ''' property is named ACTIVITY_TYPE1.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY_TYPE", Storage:="_ACTIVITY_TYPE1", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIVITY_TYPE1 As String
        Get
            Return Me._ACTIVITY_TYPE1
        End Get
        Set
            If (String.Equals(Me._ACTIVITY_TYPE1, value) = false) Then
                Me._ACTIVITY_TYPE1 = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property ACTIVITYTYPEID As Short
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        Set
            If ((Me._ACTIVITYTYPEID = value)  _
                        = false) Then
                Me._ACTIVITYTYPEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to Date.MinValue, which lies outside the SQL datetime range, so it must be set
    ''' before an insert.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable column; the null-safe String.Equals lets Nothing be assigned, and Nothing against
    ''' an empty string counts as a change.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property DESCRIPTION As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this flag leaves ACTIVE untouched; keeping the flag and its text in step is left to
    ''' the caller.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACTIVE", DbType:="Bit NOT NULL")>  _
    Public Property IS_ACTIVE As Boolean
        Get
            Return Me._IS_ACTIVE
        End Get
        Set
            If ((Me._IS_ACTIVE = value)  _
                        = false) Then
                Me._IS_ACTIVE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property IS_CUSTOM As Boolean
        Get
            Return Me._IS_CUSTOM
        End Get
        Set
            If ((Me._IS_CUSTOM = value)  _
                        = false) Then
                Me._IS_CUSTOM = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property REGARDING_PICKLISTID As System.Guid
        Get
            Return Me._REGARDING_PICKLISTID
        End Get
        Set
            If ((Me._REGARDING_PICKLISTID = value)  _
                        = false) Then
                Me._REGARDING_PICKLISTID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIVE As String
        Get
            Return Me._ACTIVE
        End Get
        Set
            If (String.Equals(Me._ACTIVE, value) = false) Then
                Me._ACTIVE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUSTOM", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property CUSTOM As String
        Get
            Return Me._CUSTOM
        End Get
        Set
            If (String.Equals(Me._CUSTOM, value) = false) Then
                Me._CUSTOM = value
            End If
        End Set
    End Property
End Class
