' Maps one row of table dbo.CTL_ABL_FIELD for LINQ to SQL. The row's primary key has three parts:
' CONNECTOR_ENTITYID, BUSINESS_FIELD_NAME and BUSINESS_RECORD_TYPE. Each scalar setter compares
' the incoming value with the stored one, and only on a real change does it raise
' PropertyChanging, write the field and then raise PropertyChanged. Two foreign-key columns,
' ACT_COLUMNID and CONNECTOR_ENTITYID, are each paired with an EntityRef association. The
' association setter keeps three things in step: the key column, this object, and the parent's
' CTL_ABL_FIELD collection. The raw key setter refuses a new value once its association has been
' loaded or assigned.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_FIELD")>
Public Class CTL_ABL_FIELD
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' One shared args instance serves every PropertyChanging raise because it carries no property
    ''' name; subscribers learn only that some change is about to happen.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)


    ''' <summary>
    ''' Backing field for the first key part; the CTL_ABL_CONNECTOR_ENTITY setter writes it
    ''' directly, so those writes raise no CONNECTOR_ENTITYID notifications.
    ''' </summary>
    Private _CONNECTOR_ENTITYID As Global.System.Guid


    Private _BUSINESS_FIELD_NAME As String


    Private _BUSINESS_RECORD_TYPE As String


    Private _BUSINESS_COLUMNID As Global.System.Guid


    Private _BUSINESS_FIELD_DISPLAY As String


    Private _BUSINESS_ENTITY_TYPE As String


    Private _BUSINESS_IS_READONLY As Boolean


    Private _BUSINESS_FIELD_LENGTH As Global.System.Nullable(Of Integer)


    Private _BUSINESS_STATIC_MAP As Boolean


    ''' <summary>
    ''' Nullable key; the TBL_SYSCOLUMN setter writes Nothing here when given Nothing, meaning the
    ''' row points at no column.
    ''' </summary>
    Private _ACT_COLUMNID As Global.System.Nullable(Of Global.System.Guid)


    ''' <summary>
    ''' Holds the loaded or assigned TBL_SYSCOLUMN parent; its COLUMNID and ACT_COLUMNID must agree,
    ''' which is why each of the two setters checks or updates the other.
    ''' </summary>
    Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)


    Private _CTL_ABL_CONNECTOR_ENTITY As EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)

    Public Sub New()
        MyBase.New()
        ' The default EntityRef value is empty, so HasLoadedOrAssignedValue stays False until a
        ' context loads the parent or code assigns it, and until then the key setters may change
        ' the keys freely.
        Me._TBL_SYSCOLUMN = CType(Nothing, EntityRef(Of TBL_SYSCOLUMN))
        Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing, EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property CONNECTOR_ENTITYID() As Global.System.Guid

        Get
            Return Me._CONNECTOR_ENTITYID
        End Get


        Set(ByVal value As Global.System.Guid)
            ' Assigning the value already stored is a no-op: no events fire and the foreign-key
            ' guard below is not reached, so re-assigning the same Guid never throws.
            If ((Me._CONNECTOR_ENTITYID = value) _
                        = False) Then
                ' Once the parent object is present, the key may only change through
                ' CTL_ABL_CONNECTOR_ENTITY; otherwise the stored Guid and the referenced parent
                ' could name different rows.
                If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Changing is raised before the write so a listening change tracker can record the
                ' original state first.
                Me.SendPropertyChanging()
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_FIELD_NAME", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property BUSINESS_FIELD_NAME() As String

        Get
            Return Me._BUSINESS_FIELD_NAME
        End Get


        Set(ByVal value As String)
            ' Shared String.Equals is ordinal and case sensitive and treats two Nothing values as
            ' equal, so replacing "abc" with "ABC" raises both events while Nothing over Nothing
            ' raises none.
            If (String.Equals(Me._BUSINESS_FIELD_NAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_FIELD_NAME = value
                Me.SendPropertyChanged("BUSINESS_FIELD_NAME")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_RECORD_TYPE", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property BUSINESS_RECORD_TYPE() As String

        Get
            Return Me._BUSINESS_RECORD_TYPE
        End Get


        Set(ByVal value As String)
            If (String.Equals(Me._BUSINESS_RECORD_TYPE, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_RECORD_TYPE = value
                Me.SendPropertyChanged("BUSINESS_RECORD_TYPE")
            End If

        End Set

    End Property


    ''' <summary>
    ''' This Guid column has no association in this class, so unlike CONNECTOR_ENTITYID and
    ''' ACT_COLUMNID its setter has no foreign-key guard.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property BUSINESS_COLUMNID() As Global.System.Guid

        Get
            Return Me._BUSINESS_COLUMNID
        End Get


        Set(ByVal value As Global.System.Guid)
            If ((Me._BUSINESS_COLUMNID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_COLUMNID = value
                Me.SendPropertyChanged("BUSINESS_COLUMNID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_FIELD_DISPLAY", DbType:="NVarChar(50)")>
    Public Property BUSINESS_FIELD_DISPLAY() As String

        Get
            Return Me._BUSINESS_FIELD_DISPLAY
        End Get


        Set(ByVal value As String)
            If (String.Equals(Me._BUSINESS_FIELD_DISPLAY, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_FIELD_DISPLAY = value
                Me.SendPropertyChanged("BUSINESS_FIELD_DISPLAY")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_ENTITY_TYPE", DbType:="NVarChar(50)")>
    Public Property BUSINESS_ENTITY_TYPE() As String

        Get
            Return Me._BUSINESS_ENTITY_TYPE
        End Get


        Set(ByVal value As String)
            If (String.Equals(Me._BUSINESS_ENTITY_TYPE, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_ENTITY_TYPE = value
                Me.SendPropertyChanged("BUSINESS_ENTITY_TYPE")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_IS_READONLY", DbType:="Bit NOT NULL")>
    Public Property BUSINESS_IS_READONLY() As Boolean

        Get
            Return Me._BUSINESS_IS_READONLY
        End Get


        Set(ByVal value As Boolean)
            If ((Me._BUSINESS_IS_READONLY = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_IS_READONLY = value
                Me.SendPropertyChanged("BUSINESS_IS_READONLY")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_FIELD_LENGTH", DbType:="Int")>
    Public Property BUSINESS_FIELD_LENGTH() As Global.System.Nullable(Of Integer)

        Get
            Return Me._BUSINESS_FIELD_LENGTH
        End Get


        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable Equals compares HasValue as well as the value, so Nothing to Nothing is no
            ' change, while Nothing to 0 or 5 to Nothing counts as a change and raises events.
            If (Me._BUSINESS_FIELD_LENGTH.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_FIELD_LENGTH = value
                Me.SendPropertyChanged("BUSINESS_FIELD_LENGTH")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_STATIC_MAP", DbType:="Bit NOT NULL")>
    Public Property BUSINESS_STATIC_MAP() As Boolean

        Get
            Return Me._BUSINESS_STATIC_MAP
        End Get


        Set(ByVal value As Boolean)
            If ((Me._BUSINESS_STATIC_MAP = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_STATIC_MAP = value
                Me.SendPropertyChanged("BUSINESS_STATIC_MAP")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_COLUMNID", DbType:="UniqueIdentifier")>
    Public Property ACT_COLUMNID() As Global.System.Nullable(Of Global.System.Guid)

        Get
            Return Me._ACT_COLUMNID
        End Get


        Set(ByVal value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._ACT_COLUMNID.Equals(value) = False) Then
                ' The same guard as CONNECTOR_ENTITYID: with a TBL_SYSCOLUMN present, this key
                ' must change through the TBL_SYSCOLUMN property instead.
                If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACT_COLUMNID = value
                Me.SendPropertyChanged("ACT_COLUMNID")
            End If

        End Set

    End Property


    ''' <summary>
    ''' Joins ACT_COLUMNID here to COLUMNID on TBL_SYSCOLUMN; reading the property returns whatever
    ''' the EntityRef holds, which may trigger a deferred load.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_FIELD_ACT_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="ACT_COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=True)>
    Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN

        Get
            Return Me._TBL_SYSCOLUMN.Entity
        End Get


        Set(ByVal value As TBL_SYSCOLUMN)
            Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
            ' The OrElse branch also lets the setter run when nothing was ever loaded or assigned,
            ' so assigning Nothing to a new object still marks the reference as assigned and
            ' clears ACT_COLUMNID.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove, so if the parent's collection calls
                    ' back into this setter it finds Nothing already stored and exits instead of
                    ' looping.
                    Me._TBL_SYSCOLUMN.Entity = Nothing
                    previousValue.CTL_ABL_FIELD.Remove(Me)
                End If

                ' The new parent is stored before Add for the same reason: a call back from the
                ' parent's collection sees an equal value and does nothing.
                Me._TBL_SYSCOLUMN.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_FIELD.Add(Me)
                    ' The key is copied straight into the field, bypassing the ACT_COLUMNID guard
                    ' and events; only the TBL_SYSCOLUMN notification reports the change.
                    Me._ACT_COLUMNID = value.COLUMNID

                Else
                    Me._ACT_COLUMNID = CType(Nothing, Global.System.Nullable(Of Global.System.Guid))
                End If

                Me.SendPropertyChanged("TBL_SYSCOLUMN")
            End If

        End Set

    End Property


    ''' <summary>
    ''' DeleteOnNull tells LINQ to SQL to delete this row on submit when the association is set to
    ''' Nothing, rather than saving it without a connector entity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_FIELD_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY

        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
        End Get


        Set(ByVal value As CTL_ABL_CONNECTOR_ENTITY)
            Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
                    previousValue.CTL_ABL_FIELD.Remove(Me)
                End If

                Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_FIELD.Add(Me)
                    ' The first key part is taken from the parent, so the row's identity follows
                    ' whichever connector entity it is attached to.
                    Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID

                Else
                    ' The key is non-nullable, so clearing the parent resets it to the default
                    ' Guid; with DeleteOnNull the row is scheduled for deletion rather than stored
                    ' under that key.
                    Me._CONNECTOR_ENTITYID = CType(Nothing, Global.System.Guid)
                End If

                Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
            End If

        End Set

    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter in the class calls this before writing, including the association setters, and
    ''' it passes the shared nameless args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Association setters pass the association's name here, not the name of the key column they
    ''' also change, so a listener on CONNECTOR_ENTITYID or ACT_COLUMNID misses those writes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
