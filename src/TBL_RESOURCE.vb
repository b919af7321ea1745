''' <summary>
''' Maps one row of dbo.TBL_RESOURCE onto a LINQ to SQL entity whose primary key doubles as its
''' foreign key to TBL_ACCESSOR, giving a one-to-one link in which RESOURCEID equals the accessor's
''' ACCESSORID. Setters compare, raise PropertyChanging, write, then raise PropertyChanged, and the
''' TBL_ACCESSOR reference takes over the key once it is loaded or assigned.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_RESOURCE")> _
Public Class TBL_RESOURCE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by all objects of this class for every changing notification, so
    ''' those notifications carry no property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _RESOURCEID As System.Guid

    Private _DESCRIPTION As String

    Private _TYPENUM As Byte

    Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)

    Public Sub New()
        MyBase.New()
        _TBL_ACCESSOR = New System.Data.Linq.EntityRef(Of TBL_ACCESSOR)()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESOURCEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)> _
Public Property RESOURCEID() As System.Guid
        Get
            Return Me._RESOURCEID
        End Get
        Set
            If ((Me._RESOURCEID = value) _
                        = false) Then
                ' Because RESOURCEID is also the foreign key, it cannot be changed once
                ' TBL_ACCESSOR is loaded or assigned; set the key before associating, or change it
                ' by assigning a different accessor.
                If (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = true) Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._RESOURCEID = value
                Me.SendPropertyChanged("RESOURCEID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")> _
Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")> _
Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RESOURCE_RESOURCEID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="RESOURCEID", OtherKey:="ACCESSORID", IsForeignKey:=true)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' An unchanged value still goes through the assignment when the reference was never
            ' loaded or assigned.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    ' Clearing the local reference before resetting the old accessor's
                    ' back-reference keeps this side at Nothing during that call.
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_RESOURCE = Nothing
                End If
                Me._TBL_ACCESSOR.Entity = value
                If (value Is Nothing) Then
                    ' Removing the accessor also resets this row's primary key field, without a
                    ' RESOURCEID change event.
                    Me._RESOURCEID = Nothing
                Else
                    value.TBL_RESOURCE = Me
                    ' The key is copied into the field directly, bypassing the RESOURCEID setter
                    ' that would throw now that the reference is assigned; for example, linking an
                    ' accessor whose ACCESSORID is A makes this row's RESOURCEID A.
                    Me._RESOURCEID = value.ACCESSORID
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
