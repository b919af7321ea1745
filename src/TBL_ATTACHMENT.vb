''' <summary>
''' Maps each dbo.TBL_ATTACHMENT row, which holds a stored file name, a display name and an optional
''' machine name and file path, to an object that LINQ to SQL tracks through the PropertyChanging
''' and PropertyChanged events raised around every field write. A row can point at up to four
''' parents, TBL_NOTE, TBL_ACTIVITY, TBL_HISTORY and TBL_WORKFLOWDEF, each through a nullable key
''' paired with an EntityRef. For each pair, the key setter refuses changes once the reference is
''' loaded or assigned. The reference setter moves the row between the parents' TBL_ATTACHMENT
''' collections and copies the parent's key. None of these associations sets DeleteOnNull, so
''' clearing a reference empties the key and keeps the row.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ATTACHMENT")>  _
Public Class TBL_ATTACHMENT
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared because its empty property name carries no per-call data; every PropertyChanging
    ''' event reuses it.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ATTACHMENTID As System.Guid
    
    Private _FILENAME As String
    
    Private _DISPLAYNAME As String
    
    ''' <summary>
    ''' The four parent keys are nullable and their columns lack NOT NULL, so an attachment need not
    ''' belong to a note, activity, history or workflow definition.
    ''' </summary>
    Private _NOTEID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _HISTORYID As System.Nullable(Of System.Guid)
    
    Private _MACHINENAME As String
    
    Private _FILEPATH As String
    
    Private _WORKFLOWDEFID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Each EntityRef holds the loaded or assigned parent for the matching key field, and the
    ''' setters below keep the two in agreement.
    ''' </summary>
    Private _TBL_ACTIVITY As System.Data.Linq.EntityRef(Of TBL_ACTIVITY)
    
    Private _TBL_HISTORY As System.Data.Linq.EntityRef(Of TBL_HISTORY)
    
    Private _TBL_NOTE As System.Data.Linq.EntityRef(Of TBL_NOTE)
    
    Private _TBL_WORKFLOWDEF As System.Data.Linq.EntityRef(Of TBL_WORKFLOWDEF)
    
    Public Sub New()
        MyBase.New
        ' All four references start empty, so each key can be set directly until its reference is
        ' loaded or assigned.
        Me._TBL_ACTIVITY = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_ACTIVITY))
        Me._TBL_HISTORY = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_HISTORY))
        Me._TBL_NOTE = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_NOTE))
        Me._TBL_WORKFLOWDEF = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_WORKFLOWDEF))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ATTACHMENTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ATTACHMENTID() As System.Guid
        Get
            Return Me._ATTACHMENTID
        End Get
        Set
            ' An unchanged primary key raises no events and records no change.
            If ((Me._ATTACHMENTID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ATTACHMENTID = value
                Me.SendPropertyChanged("ATTACHMENTID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property FILENAME() As String
        Get
            Return Me._FILENAME
        End Get
        Set
            ' The shared String.Equals compares by value and accepts Nothing on either side, so
            ' replacing Nothing with Nothing raises no events.
            If (String.Equals(Me._FILENAME, value) = false) Then
                Me.SendPropertyChanging
                Me._FILENAME = value
                Me.SendPropertyChanged("FILENAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYNAME = value
                Me.SendPropertyChanged("DISPLAYNAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
    Public Property NOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._NOTEID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any Guid, so going from Nothing to a Guid or back raises events.
            If (Me._NOTEID.Equals(value) = false) Then
                ' A key that differs from a loaded or assigned TBL_NOTE would contradict it, so
                ' the change must go through the TBL_NOTE property.
                If Me._TBL_NOTE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._NOTEID = value
                Me.SendPropertyChanged("NOTEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYID.Equals(value) = false) Then
                ' Same rule as NOTEID: once TBL_ACTIVITY is loaded or assigned, ACTIVITYID changes
                ' only by assigning a different activity.
                If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property HISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYID
        End Get
        Set
            If (Me._HISTORYID.Equals(value) = false) Then
                ' Once TBL_HISTORY is loaded or assigned, HISTORYID can change only through that
                ' reference.
                If Me._TBL_HISTORY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._HISTORYID = value
                Me.SendPropertyChanged("HISTORYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No NOT NULL in the DbType, so the machine name may be Nothing, as may FILEPATH below, which
    ''' allows up to 2048 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MACHINENAME", DbType:="NVarChar(255)")>  _
    Public Property MACHINENAME() As String
        Get
            Return Me._MACHINENAME
        End Get
        Set
            If (String.Equals(Me._MACHINENAME, value) = false) Then
                Me.SendPropertyChanging
                Me._MACHINENAME = value
                Me.SendPropertyChanged("MACHINENAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEPATH", DbType:="NVarChar(2048)")>  _
    Public Property FILEPATH() As String
        Get
            Return Me._FILEPATH
        End Get
        Set
            If (String.Equals(Me._FILEPATH, value) = false) Then
                Me.SendPropertyChanging
                Me._FILEPATH = value
                Me.SendPropertyChanged("FILEPATH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFID
        End Get
        Set
            If (Me._WORKFLOWDEFID.Equals(value) = false) Then
                ' Once TBL_WORKFLOWDEF is loaded or assigned, WORKFLOWDEFID can change only
                ' through that reference.
                If Me._TBL_WORKFLOWDEF.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._WORKFLOWDEFID = value
                Me.SendPropertyChanged("WORKFLOWDEFID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Without DeleteOnNull, setting this to Nothing detaches the attachment from the activity and
    ''' clears ACTIVITYID, but the row stays.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=true)>  _
    Public Property TBL_ACTIVITY() As TBL_ACTIVITY
        Get
            Return Me._TBL_ACTIVITY.Entity
        End Get
        Set
            Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
            ' The second test lets the first assignment pass even when both sides are Nothing,
            ' which marks the reference as assigned and locks the ACTIVITYID setter.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing the reference before removing the row from the old activity's
                    ' collection means any call back into this setter from that collection sees
                    ' nothing left to detach.
                    Me._TBL_ACTIVITY.Entity = Nothing
                    previousValue.TBL_ATTACHMENT.Remove(Me)
                End If
                Me._TBL_ACTIVITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ATTACHMENT.Add(Me)
                    ' The field is written directly because the ACTIVITYID setter would throw now
                    ' that the reference is assigned; attaching to activity B adds this row to B's
                    ' TBL_ATTACHMENT and copies B.ACTIVITYID.
                    Me._ACTIVITYID = value.ACTIVITYID
                Else
                    ' With no parent, the nullable key becomes empty, so the column is written as
                    ' NULL.
                    Me._ACTIVITYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_ACTIVITY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_HISTORYID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYID", OtherKey:="HISTORYID", IsForeignKey:=true)>  _
    Public Property TBL_HISTORY() As TBL_HISTORY
        Get
            Return Me._TBL_HISTORY.Entity
        End Get
        Set
            Dim previousValue As TBL_HISTORY = Me._TBL_HISTORY.Entity
            ' The same pattern as TBL_ACTIVITY applies, with the first assignment always passing
            ' so the reference becomes marked as assigned.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_HISTORY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_HISTORY.Entity = Nothing
                    ' Detach from the old history only after clearing the reference, so a call
                    ' back from its collection finds nothing to undo.
                    previousValue.TBL_ATTACHMENT.Remove(Me)
                End If
                Me._TBL_HISTORY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ATTACHMENT.Add(Me)
                    ' Copying the parent's key into the field keeps HISTORYID equal to the
                    ' assigned history's key without going through the locked setter.
                    Me._HISTORYID = value.HISTORYID
                Else
                    Me._HISTORYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_HISTORY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_NOTEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID", IsForeignKey:=true)>  _
    Public Property TBL_NOTE() As TBL_NOTE
        Get
            Return Me._TBL_NOTE.Entity
        End Get
        Set
            Dim previousValue As TBL_NOTE = Me._TBL_NOTE.Entity
            ' Repeats the association pattern for notes: detach from the old note, attach to the
            ' new one, then copy or empty NOTEID.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_NOTE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_NOTE.Entity = Nothing
                    previousValue.TBL_ATTACHMENT.Remove(Me)
                End If
                Me._TBL_NOTE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ATTACHMENT.Add(Me)
                    ' Bypasses the NOTEID setter, which would throw now that the reference is
                    ' assigned.
                    Me._NOTEID = value.NOTEID
                Else
                    Me._NOTEID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_NOTE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_WORKFLOWDEFID_FK", Storage:="_TBL_WORKFLOWDEF", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", IsForeignKey:=true)>  _
    Public Property TBL_WORKFLOWDEF() As TBL_WORKFLOWDEF
        Get
            Return Me._TBL_WORKFLOWDEF.Entity
        End Get
        Set
            Dim previousValue As TBL_WORKFLOWDEF = Me._TBL_WORKFLOWDEF.Entity
            ' Repeats the association pattern for workflow definitions; an equal value that is
            ' already loaded or assigned raises no events.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_WORKFLOWDEF.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_WORKFLOWDEF.Entity = Nothing
                    previousValue.TBL_ATTACHMENT.Remove(Me)
                End If
                Me._TBL_WORKFLOWDEF.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ATTACHMENT.Add(Me)
                    ' Written straight to the field for the same reason as the other keys, keeping
                    ' WORKFLOWDEFID equal to the new parent's key.
                    Me._WORKFLOWDEFID = value.WORKFLOWDEFID
                Else
                    Me._WORKFLOWDEFID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_WORKFLOWDEF")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called before each field write with the shared empty-name arguments, so a handler still sees
    ''' the old values at that moment; nothing is raised when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the write with the changed property's name; it builds new arguments on each
    ''' call and skips raising when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
