''' <summary>
''' Maps one row of dbo.CTL_SYNCROW_FILE for LINQ to SQL, with each column in a private field behind
''' a property that raises PropertyChanging and PropertyChanged only when the value actually
''' changes. The one foreign key, FOLDERID, is paired with the TBL_FOLDER reference: assigning a
''' folder moves this row from the previous folder's CTL_SYNCROW_FILE collection to the new one's
''' and copies the folder's key. After that reference is loaded or assigned, FOLDERID can no longer
''' be set directly. SYNCROWID is an identity filled in by the database on insert.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_FILE")> _
Public Class CTL_SYNCROW_FILE
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance shared by all rows; PropertyChanging always carries an empty property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCROWID As Integer
    
    Private _FOLDERID As Byte
    
    Private _ACTIONCODE As String
    
    Private _FILENAME As String
    
    Private _ACTIONDATE As Date
    
    Private _ORIGIN_SYNCDBID As Short
    
    Private _FILEHASH As String
    
    Private _FILEID As Global.System.Nullable(Of Global.System.Guid)
    
    Private _APPLYDATE As Date
    
    ''' <summary>
    ''' Holder for the folder row; its HasLoadedOrAssignedValue flag decides whether FOLDERID may
    ''' still be written directly.
    ''' </summary>
    Private _TBL_FOLDER As Global.System.Data.Linq.EntityRef(Of TBL_FOLDER)
    
    Public Sub New()
        MyBase.New
        Me._TBL_FOLDER = New Global.System.Data.Linq.EntityRef(Of TBL_FOLDER)
    End Sub
    
    ''' <summary>
    ''' Database-generated key, read back into this property after insert; it stays 0 on a new
    ''' object until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property SYNCROWID() As Integer
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If ((Me._SYNCROWID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCROWID = value
                Me.SendPropertyChanged("SYNCROWID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt NOT NULL")>  _
    Public Property FOLDERID() As Byte
        Get
            Return Me._FOLDERID
        End Get
        Set
            If ((Me._FOLDERID = value)  _
                        = false) Then
                ' Once the folder reference is loaded or assigned, only a new TBL_FOLDER may
                ' change the key, so a direct write throws; writing the current value returns
                ' before this check.
                If Me._TBL_FOLDER.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._FOLDERID = value
                Me.SendPropertyChanged("FOLDERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter enforces neither the non-null rule nor the two-character width; only the mapping
    ''' and the database column carry them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="NVarChar(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set
            If (String.Equals(Me._ACTIONCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing and an empty string compare as different here, so either change raises both events;
    ''' the 512-character limit is not checked.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512) NOT NULL", CanBeNull:=false)>  _
    Public Property FILENAME() As String
        Get
            Return Me._FILENAME
        End Get
        Set
            If (String.Equals(Me._FILENAME, value) = false) Then
                Me.SendPropertyChanging
                Me._FILENAME = value
                Me.SendPropertyChanged("FILENAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTIONDATE() As Date
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If ((Me._ACTIONDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ACTIONDATE = value
                Me.SendPropertyChanged("ACTIONDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
    Public Property ORIGIN_SYNCDBID() As Short
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If ((Me._ORIGIN_SYNCDBID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORIGIN_SYNCDBID = value
                Me.SendPropertyChanged("ORIGIN_SYNCDBID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEHASH", DbType:="Char(34)")>  _
    Public Property FILEHASH() As String
        Get
            Return Me._FILEHASH
        End Get
        Set
            ' The column allows null; String.Equals handles Nothing on either side without
            ' throwing.
            If (String.Equals(Me._FILEHASH, value) = false) Then
                Me.SendPropertyChanging
                Me._FILEHASH = value
                Me.SendPropertyChanged("FILEHASH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEID", DbType:="UniqueIdentifier")>  _
    Public Property FILEID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._FILEID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so only a move between empty and a
            ' Guid, or between two different Guids, raises events.
            If (Me._FILEID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._FILEID = value
                Me.SendPropertyChanged("FILEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
    Public Property APPLYDATE() As Date
        Get
            Return Me._APPLYDATE
        End Get
        Set
            ' Date equality compares ticks only, ignoring Kind, so re-assigning the same instant
            ' with another Kind raises nothing.
            If ((Me._APPLYDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._APPLYDATE = value
                Me.SendPropertyChanged("APPLYDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No DeleteOnNull is set, so clearing this reference sets FOLDERID to 0 without marking the
    ''' row for deletion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_FILE_FOLDERID_FK", Storage:="_TBL_FOLDER", ThisKey:="FOLDERID", OtherKey:="FOLDERID", IsForeignKey:=true)>  _
    Public Property TBL_FOLDER() As TBL_FOLDER
        Get
            Return Me._TBL_FOLDER.Entity
        End Get
        Set
            Dim previousValue As TBL_FOLDER = Me._TBL_FOLDER.Entity
            ' The second condition lets a first assignment of Nothing still mark the reference as
            ' assigned and reset FOLDERID to 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_FOLDER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Entity is cleared first so that a call back from the old folder's collection
                    ' removal sees no change and stops.
                    Me._TBL_FOLDER.Entity = Nothing
                    previousValue.CTL_SYNCROW_FILE.Remove(Me)
                End If
                Me._TBL_FOLDER.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' The folder's key is written straight to the field, since the FOLDERID setter
                    ' would now throw; a folder whose FOLDERID is 3 leaves this row's FOLDERID at
                    ' 3.
                    value.CTL_SYNCROW_FILE.Add(Me)
                    Me._FOLDERID = value.FOLDERID
                Else
                    Me._FOLDERID = CType(0,Byte)
                End If
                Me.SendPropertyChanged("TBL_FOLDER")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Raised only when a handler is attached, with no property name.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            ' Each call allocates args naming the changed property.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
