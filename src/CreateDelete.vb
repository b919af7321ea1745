' Maps three link tables that join a company row to a history, note or opportunity row, using LINQ
' to SQL attribute mapping. Each class has a composite primary key of two Guid columns and one
' EntityRef per parent. Its association setters keep three things in step: the parent object, the
' parent's child collection and the copied key field. Key setters refuse changes once the matching
' parent reference is loaded or assigned, so a key is set either directly or through the parent
' property, not both. Each change is bracketed by PropertyChanging and PropertyChanged
' notifications, raised through the two protected helpers in each class.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

''' <summary>
''' Row of the company-history link table. Both columns together form the primary key, so there is
''' one instance per (COMPANYID, HISTORYID) pair.
''' </summary>
<Table(Name:="dbo.TBL_COMPANY_HISTORY")>
Public Class TBL_COMPANY_HISTORY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private Fields"

    ''' <summary>
    ''' Foreign key values. They are written by the key setters, or copied from the parent entity
    ''' when an association is set.
    ''' </summary>
    Private _COMPANYID As Guid
    Private _HISTORYID As Guid

    ''' <summary>
    ''' References to the parent rows. HasLoadedOrAssignedValue on each of these decides whether the
    ''' matching key setter may still run.
    ''' </summary>
    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    Private _TBL_HISTORY As EntityRef(Of TBL_HISTORY)

    ''' <summary>
    ''' One shared args instance is reused for every changing notification on every row of this
    ''' class, so raising it allocates nothing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#End Region

    ''' <summary>
    ''' The references must exist before any property is touched, because both the key setters and
    ''' the association setters read them.
    ''' </summary>
    Sub New()
        _TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        _TBL_HISTORY = New EntityRef(Of TBL_HISTORY)
    End Sub

#Region "Public Properties"

    ''' <summary>
    ''' Storage names the field, so LINQ to SQL fills the field directly when materializing rows,
    ''' and this setter runs only for assignments made in code.
    ''' </summary>
    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property COMPANYID() As Guid
        Get
            Return _COMPANYID
        End Get
        Set(ByVal value As Guid)
            If ((_COMPANYID = value) = False) Then
                ' Once a company object is attached or loaded, the key must follow it. Changing
                ' the Guid alone would disagree with the referenced company, so the change is
                ' rejected.
                If (_TBL_COMPANY.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Changing fires before the field is written and Changed fires after, so a
                ' listener can capture the old value first.
                SendPropertyChanging()
                _COMPANYID = value
                SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same guard as COMPANYID, tied to the history reference instead.
    ''' </summary>
    <Column(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property HISTORYID() As Guid
        Get
            Return _HISTORYID
        End Get
        Set(ByVal value As Guid)
            If ((_HISTORYID = value) = False) Then
                If (_TBL_HISTORY.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _HISTORYID = value
                SendPropertyChanged("HISTORYID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' DeleteOnNull means that setting this parent to Nothing marks the link row for deletion at
    ''' submit, rather than leaving it with an empty key.
    ''' </summary>
    <Association(Name:="COMPANY_HISTORY_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return _TBL_COMPANY.Entity()
        End Get
        Set(ByVal value As TBL_COMPANY)
            Dim previousValue As TBL_COMPANY = _TBL_COMPANY.Entity()

            ' The second test lets the first assignment go through even when both old and new are
            ' Nothing, so the reference becomes marked as assigned.
            If Object.Equals(previousValue, value) = False OrElse Not _TBL_COMPANY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    ' The reference is cleared before the row leaves the old company's collection,
                    ' so anything reading this property during that removal sees no parent.
                    _TBL_COMPANY.Entity() = Nothing
                    previousValue.TBL_COMPANY_HISTORY.Remove(Me)
                End If

                _TBL_COMPANY.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_HISTORY.Add(Me)
                    ' The field is written here, not the COMPANYID property, because the reference
                    ' now has a value and the property setter would throw. Example: assigning a
                    ' company whose COMPANYID is G sets _COMPANYID to G and adds this row to that
                    ' company's TBL_COMPANY_HISTORY.
                    _COMPANYID = value.COMPANYID
                Else
                    ' CType(Nothing, Guid) is Guid.Empty, so clearing the parent leaves an
                    ' all-zero key until the row is deleted or reassigned.
                    _COMPANYID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Follows the same rules as TBL_COMPANY, applied to the history half of the key. A row is only
    ''' complete when both parents are set.
    ''' </summary>
    <Association(Name:="COMPANY_HISTORY_HISTORYID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYID", OtherKey:="HISTORYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_HISTORY() As TBL_HISTORY
        Get
            Return _TBL_HISTORY.Entity()
        End Get
        Set(ByVal value As TBL_HISTORY)
            Dim previousValue As TBL_HISTORY = _TBL_HISTORY.Entity()

            ' Object.Equals compares the two entities. Assigning the same history object again,
            ' once assigned, raises no events and leaves both collections untouched.
            If Object.Equals(previousValue, value) = False OrElse Not _TBL_HISTORY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    _TBL_HISTORY.Entity() = Nothing
                    previousValue.TBL_COMPANY_HISTORY.Remove(Me)
                End If

                _TBL_HISTORY.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_HISTORY.Add(Me)
                    _HISTORYID = value.HISTORYID
                Else
                    ' With no history, the key falls back to Guid.Empty, and DeleteOnNull marks
                    ' the row for deletion.
                    _HISTORYID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_HISTORY")
            End If
        End Set
    End Property

#End Region

#Region "Change Management Events"

    ''' <summary>
    ''' Visual Basic backs these events with fields named PropertyChangingEvent and
    ''' PropertyChangedEvent, which the helpers below test.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Does nothing when no handler is attached, so a row used outside a tracking context pays only
    ''' the null check.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object carries the property name. Association setters pass the association name,
    ''' not the name of the key column they also updated.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

End Class
''' <summary>
''' Row of the company-note link table. It follows the same rules as TBL_COMPANY_HISTORY, with
''' NOTEID in place of HISTORYID.
''' </summary>
<Table(Name:="dbo.TBL_COMPANY_NOTE")>
Public Class TBL_COMPANY_NOTE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private Fields"

    Private _COMPANYID As Guid
    Private _NOTEID As Guid

    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    Private _TBL_NOTE As EntityRef(Of TBL_NOTE)

    ''' <summary>
    ''' Shared across all note link rows, as in the history class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#End Region

    Sub New()
        _TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        _TBL_NOTE = New EntityRef(Of TBL_NOTE)
    End Sub

#Region "Public Properties"

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property COMPANYID() As Guid
        Get
            Return _COMPANYID
        End Get
        Set(ByVal value As Guid)
            If ((_COMPANYID = value) = False) Then
                ' Rejects a raw key change once a company object is attached, keeping the key and
                ' the reference consistent.
                If (_TBL_COMPANY.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _COMPANYID = value
                SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    <Column(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property NOTEID() As Guid
        Get
            Return _NOTEID
        End Get
        Set(ByVal value As Guid)
            If ((_NOTEID = value) = False) Then
                ' Same guard on the note half of the composite key.
                If (_TBL_NOTE.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _NOTEID = value
                SendPropertyChanged("NOTEID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Removing the row from the old company and adding it to the new one keeps the
    ''' TBL_COMPANY_NOTE collections on both companies consistent when a link moves.
    ''' </summary>
    <Association(Name:="COMPANY_NOTE_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return _TBL_COMPANY.Entity()
        End Get
        Set(ByVal value As TBL_COMPANY)
            Dim previousValue As TBL_COMPANY = _TBL_COMPANY.Entity()

            ' Reassigning the current company after it is assigned is a no-op. The first
            ' assignment always proceeds, even with Nothing.
            If Object.Equals(previousValue, value) = False OrElse Not _TBL_COMPANY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    _TBL_COMPANY.Entity() = Nothing
                    previousValue.TBL_COMPANY_NOTE.Remove(Me)
                End If

                _TBL_COMPANY.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_NOTE.Add(Me)
                    ' The key is copied through the field because the COMPANYID setter would now
                    ' throw. No COMPANYID changed event is raised for this copy.
                    _COMPANYID = value.COMPANYID
                Else
                    _COMPANYID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Setting this to Nothing blanks NOTEID and, through DeleteOnNull, schedules the link row for
    ''' deletion.
    ''' </summary>
    <Association(Name:="TBL_COMPANY_NOTE_NOTEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_NOTE() As TBL_NOTE
        Get
            Return _TBL_NOTE.Entity()
        End Get
        Set(ByVal value As TBL_NOTE)
            Dim previousValue As TBL_NOTE = _TBL_NOTE.Entity()

            If Object.Equals(previousValue, value) = False OrElse Not _TBL_NOTE.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    ' The reference is cleared before the old note's collection drops this row, so
                    ' the property already reads Nothing during that call.
                    _TBL_NOTE.Entity() = Nothing
                    previousValue.TBL_COMPANY_NOTE.Remove(Me)
                End If

                _TBL_NOTE.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_NOTE.Add(Me)
                    ' Copying NOTEID from the note keeps the composite key valid for insert. Only
                    ' the TBL_NOTE change is announced.
                    _NOTEID = value.NOTEID
                Else
                    _NOTEID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_NOTE")
            End If
        End Set
    End Property

#End Region

#Region "Change Management Events"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Same shared-args notification as in the other link classes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Skips building event args when no listener is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

End Class
''' <summary>
''' Row of the company-opportunity link table. Besides the two-key link, it stores an ISMEMBER flag
''' that can change on an existing row.
''' </summary>
<Table(Name:="dbo.TBL_COMPANY_OPPORTUNITY")>
Public Class TBL_COMPANY_OPPORTUNITY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private Fields"

    Private _COMPANYID As Guid
    Private _OPPORTUNITYID As Guid
    ''' <summary>
    ''' Bit NOT NULL column. A new row holds False until this is set.
    ''' </summary>
    Private _ISMEMBER As Boolean

    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)

    ''' <summary>
    ''' Reused for every changing notification, including those for ISMEMBER.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#End Region

    Sub New()
        _TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        _TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)
    End Sub

#Region "Public Properties"

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property COMPANYID() As Guid
        Get
            Return _COMPANYID
        End Get
        Set(ByVal value As Guid)
            If ((_COMPANYID = value) = False) Then
                ' The key cannot change while a company object is attached. Set the TBL_COMPANY
                ' property instead, which updates the key itself.
                If (_TBL_COMPANY.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _COMPANYID = value
                SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property OPPORTUNITYID() As Guid
        Get
            Return _OPPORTUNITYID
        End Get
        Set(ByVal value As Guid)
            If ((_OPPORTUNITYID = value) = False) Then
                ' Same guard for the opportunity half of the key.
                If (_TBL_OPPORTUNITY.HasLoadedOrAssignedValue) Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _OPPORTUNITYID = value
                SendPropertyChanged("OPPORTUNITYID")
            End If
        End Set
    End Property
    <Column(Storage:="_ISMEMBER", DbType:="Bit NOT NULL")>
    Public Property ISMEMBER() As Boolean
        Get
            Return _ISMEMBER
        End Get
        Set(ByVal value As Boolean)
            ' No parent reference guards this flag, unlike the key setters, so it may change after
            ' both parents are attached. Assigning the current value raises nothing.
            If ((_ISMEMBER = value) = False) Then
                SendPropertyChanging()
                _ISMEMBER = value
                SendPropertyChanged("ISMEMBER")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Moving this row to another company updates both companies' TBL_COMPANY_OPPORTUNITY
    ''' collections, and the key copied from the new company.
    ''' </summary>
    <Association(Name:="COMPANY_OPPORTUNITY_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return _TBL_COMPANY.Entity()
        End Get
        Set(ByVal value As TBL_COMPANY)
            Dim previousValue As TBL_COMPANY = _TBL_COMPANY.Entity()

            ' The first assignment proceeds even when old and new are equal, so
            ' HasLoadedOrAssignedValue becomes true.
            If Object.Equals(previousValue, value) = False OrElse Not _TBL_COMPANY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    _TBL_COMPANY.Entity() = Nothing
                    previousValue.TBL_COMPANY_OPPORTUNITY.Remove(Me)
                End If

                _TBL_COMPANY.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_OPPORTUNITY.Add(Me)
                    _COMPANYID = value.COMPANYID
                Else
                    ' Setting the company to Nothing yields Guid.Empty here and, through
                    ' DeleteOnNull, marks the row for deletion.
                    _COMPANYID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Mirrors TBL_COMPANY for the opportunity side. Both parents must be set for a complete key.
    ''' </summary>
    <Association(Name:="COMPANY_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
        Get
            Return _TBL_OPPORTUNITY.Entity()
        End Get
        Set(ByVal value As TBL_OPPORTUNITY)
            Dim previousValue As TBL_OPPORTUNITY = _TBL_OPPORTUNITY.Entity()

            If Object.Equals(previousValue, value) = False OrElse Not _TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()

                If Not previousValue Is Nothing Then
                    ' Clearing comes before removal from the old opportunity's collection, as in
                    ' the other association setters.
                    _TBL_OPPORTUNITY.Entity() = Nothing
                    previousValue.TBL_COMPANY_OPPORTUNITY.Remove(Me)
                End If

                _TBL_OPPORTUNITY.Entity() = value

                If Not value Is Nothing Then
                    value.TBL_COMPANY_OPPORTUNITY.Add(Me)
                    ' The field is written directly because the reference is now assigned and the
                    ' OPPORTUNITYID setter would throw.
                    _OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    _OPPORTUNITYID = CType(Nothing, Guid)
                End If

                SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
    End Property

#End Region

#Region "Change Management Events"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Raised before every field write in this class.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raised after the write, with the property or association name that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

End Class
