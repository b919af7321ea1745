' Maps one row of dbo.TBL_PHONEMASK for LINQ to SQL: a mask string with default and active flags,
' a required country, and create/edit audit columns. It is the parent side for phones. Its
' TBL_PHONE EntitySet is wired to attach and detach callbacks that set each phone's TBL_PHONEMASK
' property, so adding or removing a phone here also updates that phone's reference and
' PHONEMASKID. Toward its country it is the child side, and the TBL_COUNTRY setter keeps COUNTRYID
' and the country's TBL_PHONEMASK collection in step. Setters follow the same order: compare,
' raise PropertyChanging, write, raise PropertyChanged.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PHONEMASK")>  _
Public Class TBL_PHONEMASK
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared across all masks because SendPropertyChanging never names a property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _PHONEMASKID As System.Guid
    
    Private _PHONEMASK As String
    
    Private _ISDEFAULT As Boolean
    
    ''' <summary>
    ''' Required country key, mirrored by _TBL_COUNTRY and rewritten by its setter.
    ''' </summary>
    Private _COUNTRYID As System.Guid
    
    Private _ISACTIVE As Boolean
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    ''' <summary>
    ''' The edit audit columns are nullable, so a mask never edited keeps Nothing in both. The
    ''' create columns always hold a value.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Phones that use this mask. The callbacks supplied in the constructor carry membership
    ''' changes over to each phone.
    ''' </summary>
    Private _TBL_PHONE As EntitySet(Of TBL_PHONE)
    
    Private _TBL_COUNTRY As EntityRef(Of TBL_COUNTRY)
    
    Public Sub New()
        MyBase.New
        ' The callbacks run whenever a phone is added to or removed from the set, including
        ' through Assign, and keep the phone side of the relationship in step.
        Me._TBL_PHONE = New EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
        Me._TBL_COUNTRY = New EntityRef(Of TBL_COUNTRY)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONEMASKID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PHONEMASKID() As System.Guid
        Get
            Return Me._PHONEMASKID
        End Get
        Set
            If ((Me._PHONEMASKID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._PHONEMASKID = value
                Me.SendPropertyChanged("PHONEMASKID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull false marks the column as non-null for the mapping, but this setter itself still
    ''' accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONEMASK", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property PHONEMASK() As String
        Get
            Return Me._PHONEMASK
        End Get
        Set
            If (String.Equals(Me._PHONEMASK, value) = false) Then
                Me.SendPropertyChanging
                Me._PHONEMASK = value
                Me.SendPropertyChanged("PHONEMASK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFAULT", DbType:="Bit NOT NULL")>  _
    Public Property ISDEFAULT() As Boolean
        Get
            Return Me._ISDEFAULT
        End Get
        Set
            If ((Me._ISDEFAULT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISDEFAULT = value
                Me.SendPropertyChanged("ISDEFAULT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COUNTRYID() As System.Guid
        Get
            Return Me._COUNTRYID
        End Get
        Set
            If ((Me._COUNTRYID = value)  _
                        = false) Then
                ' A loaded or assigned country blocks direct key edits; change the country through
                ' TBL_COUNTRY instead.
                If Me._TBL_COUNTRY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._COUNTRYID = value
                Me.SendPropertyChanged("COUNTRYID")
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
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Nothing versus Nothing counts as equal, so repeated clears raise no events.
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
    
    ''' <summary>
    ''' Collection side of PHONE_PHONEMASKID_FK, the relationship TBL_PHONE.TBL_PHONEMASK describes
    ''' from the phone's side. Without IsForeignKey this side holds no key, and DeleteRule is only
    ''' recorded for the constraint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_PHONEMASKID_FK", Storage:="_TBL_PHONE", ThisKey:="PHONEMASKID", OtherKey:="PHONEMASKID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_PHONE() As EntitySet(Of TBL_PHONE)
        Get
            Return Me._TBL_PHONE
        End Get
        Set
            ' Assign replaces the set's contents rather than the set object, so the attach and
            ' detach callbacks still fire for each phone.
            Me._TBL_PHONE.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONEMASK_COUNTRYID_FK", Storage:="_TBL_COUNTRY", ThisKey:="COUNTRYID", OtherKey:="COUNTRYID", IsForeignKey:=true)>  _
    Public Property TBL_COUNTRY() As TBL_COUNTRY
        Get
            Return Me._TBL_COUNTRY.Entity
        End Get
        Set
            Dim previousValue As TBL_COUNTRY = Me._TBL_COUNTRY.Entity
            ' Object.Equals decides sameness, and an unloaded, unassigned reference always runs
            ' the body, even for Nothing.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_COUNTRY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Cleared before Remove so a callback from the old country's collection that
                    ' resets this property finds nothing left to change.
                    Me._TBL_COUNTRY.Entity = Nothing
                    previousValue.TBL_PHONEMASK.Remove(Me)
                End If
                Me._TBL_COUNTRY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONEMASK.Add(Me)
                    Me._COUNTRYID = value.COUNTRYID
                Else
                    ' COUNTRYID is non-nullable, so removing the country leaves the Guid default
                    ' value.
                    Me._COUNTRYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_COUNTRY")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Reports a change on the mask, then points the phone at it. If the add began in the phone's
    ''' own setter, that setter already holds this mask and returns without doing anything further.
    ''' </summary>
    Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging
        entity.TBL_PHONEMASK = Me
    End Sub
    
    ''' <summary>
    ''' Clearing the phone's reference also resets its PHONEMASKID to Nothing. If the removal began
    ''' in the phone's setter, its reference is already empty and the nested call stops.
    ''' </summary>
    Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging
        entity.TBL_PHONEMASK = Nothing
    End Sub
End Class
