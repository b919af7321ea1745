' Maps one row of dbo.CTL_ABL_LINK for LINQ to SQL, keyed by LINKID, an integer the database
' assigns. The row has two parents: TBL_SYSENTITY through ACT_ENTITYID, and
' CTL_ABL_CONNECTOR_ENTITY through CONNECTOR_ENTITYID. It also has two child collections,
' CTL_ABL_LINK_DEPENDENT and CTL_ABL_LINKREMAP, both joined on LINKID. Each parent property moves
' this link between the parents' CTL_ABL_LINK collections and copies the key, while the matching
' key setter refuses changes once the parent is present. Each child collection is an EntitySet
' whose attach and detach callbacks, wired in the constructor, point the child's CTL_ABL_LINK back
' at this object, so both sides of each relation stay consistent.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_LINK")>
Public Class CTL_ABL_LINK
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Shared nameless args reused for every PropertyChanging raise, as in the other entity
    ''' classes.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)


    ''' <summary>
    ''' Filled from the database identity column; a new object holds 0 here until its insert is
    ''' submitted.
    ''' </summary>
    Private _LINKID As Integer


    Private _CONNECTOR_ENTITYID As Global.System.Guid


    Private _BACKOFFICE_RECORDID As String


    Private _BUSINESS_ENTITY_TYPE As String


    Private _ACT_RECORDID As Global.System.Guid


    Private _ACT_ENTITYID As Global.System.Guid


    Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)


    Private _CTL_ABL_CONNECTOR_ENTITY As EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)


    Private _CTL_ABL_LINK_DEPENDENT As EntitySet(Of CTL_ABL_LINK_DEPENDENT)


    Private _CTL_ABL_LINKREMAP As EntitySet(Of CTL_ABL_LINKREMAP)

    Public Sub New()
        MyBase.New()
        Me._TBL_SYSENTITY = CType(Nothing, EntityRef(Of TBL_SYSENTITY))
        Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing, EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
        ' The EntitySet receives the attach and detach callbacks, so Add and Remove on the
        ' collection run them; the set is created here because the getter returns this field
        ' unchecked.
        Me._CTL_ABL_LINK_DEPENDENT = New EntitySet(Of CTL_ABL_LINK_DEPENDENT)(AddressOf Me.attach_CTL_ABL_LINK_DEPENDENT, AddressOf Me.detach_CTL_ABL_LINK_DEPENDENT)
        Me._CTL_ABL_LINKREMAP = New EntitySet(Of CTL_ABL_LINKREMAP)(AddressOf Me.attach_CTL_ABL_LINKREMAP, AddressOf Me.detach_CTL_ABL_LINKREMAP)
    End Sub


    ''' <summary>
    ''' IsDbGenerated keeps LINKID out of the insert, and AutoSync.OnInsert reads the identity back
    ''' into this property after the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property LINKID() As Integer

        Get
            Return Me._LINKID
        End Get


        Set(ByVal value As Integer)
            ' The same no-op rule as the other setters applies: an unchanged value raises no
            ' events.
            If ((Me._LINKID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._LINKID = value
                Me.SendPropertyChanged("LINKID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property CONNECTOR_ENTITYID() As Global.System.Guid

        Get
            Return Me._CONNECTOR_ENTITYID
        End Get


        Set(ByVal value As Global.System.Guid)
            If ((Me._CONNECTOR_ENTITYID = value) _
                        = False) Then
                ' With a connector entity loaded or assigned, the key may only change through
                ' CTL_ABL_CONNECTOR_ENTITY, so the Guid and the parent object cannot disagree.
                If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICE_RECORDID", DbType:="NVarChar(64)")>
    Public Property BACKOFFICE_RECORDID() As String

        Get
            Return Me._BACKOFFICE_RECORDID
        End Get


        Set(ByVal value As String)
            ' The comparison is ordinal and treats Nothing as equal to Nothing, so the column's
            ' nullable NVarChar(64) values pass through unchanged.
            If (String.Equals(Me._BACKOFFICE_RECORDID, value) = False) Then
                Me.SendPropertyChanging()
                Me._BACKOFFICE_RECORDID = value
                Me.SendPropertyChanged("BACKOFFICE_RECORDID")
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


    ''' <summary>
    ''' This column has no association here, so its setter carries no foreign-key guard, unlike
    ''' ACT_ENTITYID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_RECORDID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property ACT_RECORDID() As Global.System.Guid

        Get
            Return Me._ACT_RECORDID
        End Get


        Set(ByVal value As Global.System.Guid)
            If ((Me._ACT_RECORDID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ACT_RECORDID = value
                Me.SendPropertyChanged("ACT_RECORDID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property ACT_ENTITYID() As Global.System.Guid

        Get
            Return Me._ACT_ENTITYID
        End Get


        Set(ByVal value As Global.System.Guid)
            If ((Me._ACT_ENTITYID = value) _
                        = False) Then
                ' The key is locked against direct change once TBL_SYSENTITY holds a parent, for
                ' the same reason as CONNECTOR_ENTITYID.
                If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACT_ENTITYID = value
                Me.SendPropertyChanged("ACT_ENTITYID")
            End If

        End Set

    End Property


    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_ACT_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ACT_ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=True)>
    Public Property TBL_SYSENTITY() As TBL_SYSENTITY

        Get
            Return Me._TBL_SYSENTITY.Entity
        End Get


        Set(ByVal value As TBL_SYSENTITY)
            Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
            ' The setter also runs when the reference was never loaded or assigned, so even
            ' assigning Nothing marks it as assigned and resets ACT_ENTITYID.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove so that a call back from the old
                    ' parent's collection sees Nothing and returns at once.
                    Me._TBL_SYSENTITY.Entity = Nothing
                    previousValue.CTL_ABL_LINK.Remove(Me)
                End If

                Me._TBL_SYSENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_LINK.Add(Me)
                    ' The key field is written directly, so only the TBL_SYSENTITY notification
                    ' announces the new ACT_ENTITYID.
                    Me._ACT_ENTITYID = value.ENTITYID

                Else
                    ' This association has no DeleteOnNull, so clearing it leaves the row in place
                    ' with its key reset to the default Guid.
                    Me._ACT_ENTITYID = CType(Nothing, Global.System.Guid)
                End If

                Me.SendPropertyChanged("TBL_SYSENTITY")
            End If

        End Set

    End Property


    ''' <summary>
    ''' DeleteOnNull marks this link for deletion on submit when its connector entity is set to
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=True, DeleteOnNull:=True)>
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
                    previousValue.CTL_ABL_LINK.Remove(Me)
                End If

                Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_LINK.Add(Me)
                    Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID

                Else
                    Me._CONNECTOR_ENTITYID = CType(Nothing, Global.System.Guid)
                End If

                Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
            End If

        End Set

    End Property


    ''' <summary>
    ''' One link owns many dependent rows whose LINKID matches; DeleteRule records the cascade rule
    ''' of the database foreign key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_DEPENDENT_LINKID_FK", Storage:="_CTL_ABL_LINK_DEPENDENT", ThisKey:="LINKID", OtherKey:="LINKID", DeleteRule:="CASCADE")>
    Public Property CTL_ABL_LINK_DEPENDENT() As EntitySet(Of CTL_ABL_LINK_DEPENDENT)

        Get
            Return Me._CTL_ABL_LINK_DEPENDENT
        End Get

        Set(ByVal value As EntitySet(Of CTL_ABL_LINK_DEPENDENT))
            ' Assign replaces the set's contents in place rather than swapping the instance, so
            ' the callbacks stay wired and each removed or added item goes through detach or
            ' attach.
            Me._CTL_ABL_LINK_DEPENDENT.Assign(value)
        End Set

    End Property


    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINKREMAP_LINKID_FK", Storage:="_CTL_ABL_LINKREMAP", ThisKey:="LINKID", OtherKey:="LINKID", DeleteRule:="CASCADE")>
    Public Property CTL_ABL_LINKREMAP() As EntitySet(Of CTL_ABL_LINKREMAP)

        Get
            Return Me._CTL_ABL_LINKREMAP
        End Get

        Set(ByVal value As EntitySet(Of CTL_ABL_LINKREMAP))
            Me._CTL_ABL_LINKREMAP.Assign(value)
        End Set

    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            ' Called before every write and before each child attach or detach, so listeners are
            ' warned even when only a collection changes.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            ' A new args object is built per call to carry the property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a dependent is added to the set; setting its CTL_ABL_LINK to this object makes the
    ''' child's reference match the collection.
    ''' </summary>
    Private Sub attach_CTL_ABL_LINK_DEPENDENT(ByVal entity As CTL_ABL_LINK_DEPENDENT)
        Me.SendPropertyChanging()
        entity.CTL_ABL_LINK = Me
    End Sub

    Private Sub detach_CTL_ABL_LINK_DEPENDENT(ByVal entity As CTL_ABL_LINK_DEPENDENT)
        Me.SendPropertyChanging()
        ' Clearing the child's reference on removal keeps it from still pointing at a link whose
        ' collection no longer holds it.
        entity.CTL_ABL_LINK = Nothing
    End Sub

    Private Sub attach_CTL_ABL_LINKREMAP(ByVal entity As CTL_ABL_LINKREMAP)
        Me.SendPropertyChanging()
        ' The same back-reference rule as for dependents, applied to CTL_ABL_LINKREMAP children.
        entity.CTL_ABL_LINK = Me
    End Sub

    Private Sub detach_CTL_ABL_LINKREMAP(ByVal entity As CTL_ABL_LINKREMAP)
        Me.SendPropertyChanging()
        ' A removed remap child has its link reference cleared, mirroring
        ' detach_CTL_ABL_LINK_DEPENDENT.
        entity.CTL_ABL_LINK = Nothing
    End Sub
End Class
