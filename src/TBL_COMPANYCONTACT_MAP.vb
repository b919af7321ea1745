' Maps each row of dbo.TBL_COMPANYCONTACT_MAP to an object for LINQ to SQL, which reads and writes
' the private fields named in each Storage setting. A row is identified by its company and contact
' column Guids taken together, and it also carries three flags plus audit values for creation and
' editing. Each property setter compares the new value with the stored one. If they match, it
' returns without raising any event. Otherwise it raises PropertyChanging, stores the value, then
' raises PropertyChanged with the property's name, so a change tracker listening to these events
' sees the row before its value moves.
Option Explicit On
Option Infer On


Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_COMPANYCONTACT_MAP")>  _
Public Class TBL_COMPANYCONTACT_MAP
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event of every
    ''' row, so listeners learn that a row is changing but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Starts as Guid.Empty until assigned; the primary key is this field combined with
    ''' _CONTACT_COLUMNID, not either one alone.
    ''' </summary>
    Private _COMPANY_COLUMNID As System.Guid
    
    Private _CONTACT_COLUMNID As System.Guid
    
    Private _ISCUSTOM As Boolean
    
    Private _ISACTIVE As Boolean
    
    Private _ISMANDATORY As Boolean
    
    Private _CREATEUSERID As System.Guid
    
    ''' <summary>
    ''' Until assigned, this holds the Date default (midnight, January 1 of year 1), since the
    ''' column is NOT NULL and has no nullable wrapper here.
    ''' </summary>
    Private _CREATEDATE As Date
    
    ''' <summary>
    ''' Nullable because both edit columns allow NULL; Nothing in either edit field stands for a
    ''' database NULL.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of Global.System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey on this property and on CONTACT_COLUMNID makes the pair a composite key; Guid
    ''' comparison is by value, so assigning an equal Guid raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property COMPANY_COLUMNID() As System.Guid
        Get
            Return Me._COMPANY_COLUMNID
        End Get
        Set
            If ((Me._COMPANY_COLUMNID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._COMPANY_COLUMNID = value
                Me.SendPropertyChanged("COMPANY_COLUMNID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACT_COLUMNID() As System.Guid
        Get
            Return Me._CONTACT_COLUMNID
        End Get
        Set
            If ((Me._CONTACT_COLUMNID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CONTACT_COLUMNID = value
                Me.SendPropertyChanged("CONTACT_COLUMNID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
        Get
            Return Me._ISCUSTOM
        End Get
        Set
            If ((Me._ISCUSTOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCUSTOM = value
                Me.SendPropertyChanged("ISCUSTOM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
    Public Property ISACTIVE() As Boolean
        Get
            Return Me._ISACTIVE
        End Get
        Set
            If ((Me._ISACTIVE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISACTIVE = value
                Me.SendPropertyChanged("ISACTIVE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISMANDATORY", DbType:="Bit NOT NULL")>  _
    Public Property ISMANDATORY() As Boolean
        Get
            Return Me._ISMANDATORY
        End Get
        Set
            If ((Me._ISMANDATORY = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISMANDATORY = value
                Me.SendPropertyChanged("ISMANDATORY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Nullable Equals counts two Nothing values as equal and Nothing against a value as
            ' different, so clearing an already empty edit user raises nothing, while clearing a
            ' set one raises both events.
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set
            If (Me._EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a subclass can change how notifications go out; each setter calls this before
    ''' storing, which is the point where a listener can still read the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' A new PropertyChangedEventArgs is built on each call and carries the exact name passed by
    ''' the setter, unlike the shared nameless args used for the changing event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
