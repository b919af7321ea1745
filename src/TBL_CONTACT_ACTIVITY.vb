' Maps one row of dbo.TBL_CONTACT_ACTIVITY for LINQ to SQL: a link between a TBL_CONTACT and a
' TBL_ACTIVITY, keyed by both Guids. Keys arrive either directly through CONTACTID and ACTIVITYID
' or through the association setters. Those setters copy the parent's key in and register this row
' in that parent's TBL_CONTACT_ACTIVITY collection. A direct key change is refused once the
' matching reference is loaded or assigned, so callers set keys first or work through parents
' only.
Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_CONTACT_ACTIVITY")> _
Public Class TBL_CONTACT_ACTIVITY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging raise, because the notification
    ''' never carries a property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID As Guid
    Private _ACTIVITYID As Guid
    Private _TBL_ACTIVITY As EntityRef(Of TBL_ACTIVITY)
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)

    ''' <summary>
    ''' Both references start neither loaded nor assigned, which is what keeps the key setters open
    ''' on a new row.
    ''' </summary>
    Public Sub New()
        Me._TBL_ACTIVITY = New EntityRef(Of TBL_ACTIVITY)()
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) = False) Then
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACTIVITYID() As Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As Guid)
            ' For example, on a new row ACTIVITYID can be set freely. After TBL_ACTIVITY is
            ' assigned, setting a different Guid throws
            ' ForeignKeyReferenceAlreadyHasValueException, while the same Guid passes silently.
            If ((Me._ACTIVITYID = value) = False) Then
                If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACTIVITY() As TBL_ACTIVITY
        Get
            Return Me._TBL_ACTIVITY.Entity
        End Get
        Set(ByVal value As TBL_ACTIVITY)
            Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
            ' The body runs when the activity differs or when the reference was never loaded or
            ' assigned, so a first assignment of Nothing still takes effect.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    ' This side is cleared before the row leaves the old activity's
                    ' TBL_CONTACT_ACTIVITY collection, then the new parent is stored and this row
                    ' is added to it.
                    Me._TBL_ACTIVITY.Entity = Nothing
                    previousValue.TBL_CONTACT_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITY.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_CONTACT_ACTIVITY.Add(Me)
                    ' The private field is written because the public setter would now throw; the
                    ' key always mirrors the assigned activity.
                    Me._ACTIVITYID = value.ACTIVITYID
                Else
                    ' With no parent, the key falls back to the default Guid, and no ACTIVITYID
                    ' change is raised.
                    Me._ACTIVITYID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as TBL_ACTIVITY on the contact side; DeleteOnNull makes LINQ to SQL delete the
    ''' row on submit when this is set to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACTIVITY_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)> _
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
                    previousValue.TBL_CONTACT_ACTIVITY.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_CONTACT_ACTIVITY.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' PropertyChanging carries no name, while PropertyChanged names the column or association that
    ''' changed.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
