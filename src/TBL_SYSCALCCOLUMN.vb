' Maps dbo.TBL_SYSCALCCOLUMN for LINQ to SQL as a link row whose composite key is CALCCOLUMNID
' plus BASECOLUMNID, and each key points at a TBL_SYSCOLUMN row. Every column setter raises
' PropertyChanging before writing and PropertyChanged after, so the DataContext can track edits.
' Each key is reached two ways, through the raw Guid or through an EntityRef to the parent column,
' and the association setters keep both in step with the parent's child collections. Once a
' reference has been loaded or assigned, its key can change only through that reference.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_SYSCALCCOLUMN")> _
Public Class TBL_SYSCALCCOLUMN
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every changing notification, so
    ''' listeners learn that something is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' This is the foreign-key side linking BASECOLUMNID to the parent's COLUMNID, and the parent
    ''' keeps this row in its TBL_SYSCALCCOLUMN collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCALCCOLUMN_BASECOLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="BASECOLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
        Get
            Return Me._TBL_SYSCOLUMN.Entity
        End Get

        Set (ByVal value As TBL_SYSCOLUMN)
            Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
            ' The second test lets the setter run on a never-loaded reference even when both
            ' values are Nothing, which marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing the reference before removing from the old parent's list means that
                    ' a re-entrant set to Nothing arriving from that list finds the values equal
                    ' and returns at once.
                    Me._TBL_SYSCOLUMN.Entity = Nothing
                    previousValue.TBL_SYSCALCCOLUMN.Remove(Me)
                End If

                Me._TBL_SYSCOLUMN.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSCALCCOLUMN.Add(Me)
                    ' The key follows the new parent's COLUMNID, and clearing the parent resets
                    ' the key to the default Guid instead of keeping the old id.
                    Me._BASECOLUMNID = value.COLUMNID
                Else
                    Me._BASECOLUMNID = CType(Nothing, System.Guid)
                End If

                Me.SendPropertyChanged("TBL_SYSCOLUMN")
            End If

        End Set
    End Property

    ''' <summary>
    ''' This is a second association to the same parent table, keyed through CALCCOLUMNID instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCALCCOLUMN_CALCCOLUMNID_FK", Storage:="_CALCCOLUMN", ThisKey:="CALCCOLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property CALCCOLUMN() As TBL_SYSCOLUMN
        Get
            Return Me._CALCCOLUMN.Entity
        End Get

        Set (ByVal value As TBL_SYSCOLUMN)
            Dim previousValue As TBL_SYSCOLUMN = Me._CALCCOLUMN.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._CALCCOLUMN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._CALCCOLUMN.Entity = Nothing
                    ' The calculated-column reference is mirrored in the parent's SYSCALCCOLUMN_CALCCOLUMNID_FK list, not
                    ' in TBL_SYSCALCCOLUMN.
                    previousValue.SYSCALCCOLUMN_CALCCOLUMNID_FK.Remove(Me)
                End If

                Me._CALCCOLUMN.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.SYSCALCCOLUMN_CALCCOLUMNID_FK.Add(Me)
                    Me._CALCCOLUMNID = value.COLUMNID
                Else
                    Me._CALCCOLUMNID = CType(Nothing, System.Guid)
                End If

                Me.SendPropertyChanged("CALCCOLUMN")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' EntityRef is a structure, so assigning Nothing gives each reference its default state,
    ''' neither loaded nor assigned, which lets the key setters accept direct values.
    ''' </summary>
    Public Sub New()
        Me._TBL_SYSCOLUMN = Nothing
        Me._CALCCOLUMN = Nothing
    End Sub

    Private _CALCCOLUMNID As System.Guid

    '''<summary>
    ''' There are no comments for CALCCOLUMNID in the schema.
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCCOLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property [CALCCOLUMNID]() As System.Guid
        Get
            Return Me._CALCCOLUMNID
        End Get

        Set (ByVal value As System.Guid)
            If ((Me._CALCCOLUMNID = value)  _
                        = false) Then
                ' Changing the key directly after the reference is set would make the Guid and the
                ' object disagree, so the setter throws. For example, after CALCCOLUMN = col,
                ' setting CALCCOLUMNID to col.COLUMNID passes the equality test silently, but any
                ' other Guid throws.
                If Me._CALCCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging

                Me._CALCCOLUMNID = Value

                Me.SendPropertyChanged("CALCCOLUMNID")
            End If

        End Set
    End Property

    Private _BASECOLUMNID As System.Guid

    '''<summary>
    ''' There are no comments for BASECOLUMNID in the schema.
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BASECOLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property [BASECOLUMNID]() As System.Guid
        Get
            Return Me._BASECOLUMNID
        End Get

        Set (ByVal value As System.Guid)
            If ((Me._BASECOLUMNID = value)  _
                        = false) Then
                ' The same rule applies to BASECOLUMNID and the TBL_SYSCOLUMN reference.
                If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging

                Me._BASECOLUMNID = Value

                Me.SendPropertyChanged("BASECOLUMNID")
            End If

        End Set
    End Property

    Private _CREATEUSERID As System.Guid

    '''<summary>
    ''' There are no comments for CREATEUSERID in the schema.
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property [CREATEUSERID]() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get

        Set (ByVal value As System.Guid)
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me.SendPropertyChanging

                Me._CREATEUSERID = Value

                Me.SendPropertyChanged("CREATEUSERID")
            End If

        End Set
    End Property

    Private _CREATEDATE As Date

    '''<summary>
    ''' There are no comments for CREATEDATE in the schema.
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property [CREATEDATE]() As Date
        Get
            Return Me._CREATEDATE
        End Get

        Set (ByVal value As Date)
            ' Date.Compare looks only at ticks, so two values with the same ticks but a different
            ' Kind count as equal and raise no events.
            If (Date.Compare(Me._CREATEDATE, value) <> 0) Then
                Me.SendPropertyChanging

                Me._CREATEDATE = Value

                Me.SendPropertyChanged("CREATEDATE")
            End If

        End Set
    End Property

    ''' <summary>
    ''' These hold the parent rows for the two associations, and reading Entity on them may trigger
    ''' a deferred load from the DataContext.
    ''' </summary>
    Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)

    Private _CALCCOLUMN As EntityRef(Of TBL_SYSCOLUMN)

    '''<summary>
    ''' INotifyPropertyChanging.PropertyChanging Method
    '''</summary>
    Protected Overridable Sub SendPropertyChanging()
        ' This is raised before a field is written, so change tracking can capture the original
        ' values before the edit.
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)

    End Sub

    ''' <summary>
    ''' Each setter calls this only after its field is updated, and it passes the property's own
    ''' name so listeners can reread that value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))

    End Sub

End Class
