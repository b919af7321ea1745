' Maps one row of dbo.TBL_CONTACT_ACL, keyed by the pair CONTACTID and ACCESSORID, as a LINQ to
' SQL entity that links a TBL_CONTACT to a TBL_ACCESSOR and carries a ROWSOURCE code. Each key can
' be set directly or through its association property. The association setters keep the key field,
' this row's EntityRef and the parent's TBL_CONTACT_ACL collection in step. Set keys before
' assigning parents, because a key setter throws once its association holds a value.
Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_CONTACT_ACL")> _
Public Class TBL_CONTACT_ACL
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise, since the event here never names a
    ''' property; sharing avoids an allocation per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID As Guid
    Private _ACCESSORID As Guid
    Private _ROWSOURCE As String
    ''' <summary>
    ''' HasLoadedOrAssignedValue on this holder decides whether ACCESSORID may still be set
    ''' directly.
    ''' </summary>
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)

    ''' <summary>
    ''' Both EntityRefs start empty, so neither association counts as loaded or assigned until a
    ''' parent is fetched or set.
    ''' </summary>
    Public Sub New()
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            ' Setting the same key again does nothing and never throws, even when the contact is
            ' loaded.
            If ((Me._CONTACTID = value) = False) Then
                ' Once a TBL_CONTACT is loaded or assigned, the key must follow that object, so
                ' changing only the Guid throws rather than letting key and reference disagree.
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACCESSORID() As Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As Guid)
            If ((Me._ACCESSORID = value) = False) Then
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Length and nullness are left to the column mapping and the database; the shared
    ''' String.Equals compares Nothing on either side without throwing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=False)> _
    Public Property ROWSOURCE() As String
        Get
            Return Me._ROWSOURCE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ROWSOURCE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ROWSOURCE = value
                Me.SendPropertyChanged("ROWSOURCE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The OrElse lets an unloaded reference be set even to an equal value: on a fresh row,
            ' assigning Nothing still runs the body, marks the reference assigned and resets
            ' ACCESSORID to the default Guid.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    ' The old link is dropped on this side first, and only then is this row taken
                    ' out of the old accessor's TBL_CONTACT_ACL collection.
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_CONTACT_ACL.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_CONTACT_ACL.Add(Me)
                    ' The field is written directly because the ACCESSORID setter would throw now
                    ' that the reference holds a value; only the TBL_ACCESSOR change is announced.
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    Me._ACCESSORID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same sequence as TBL_ACCESSOR, keyed on CONTACTID; with DeleteOnNull, LINQ to
    ''' SQL deletes this row on submit once the contact is set to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACL_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set(ByVal value As TBL_CONTACT)
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_CONTACT_ACL.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_CONTACT_ACL.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
