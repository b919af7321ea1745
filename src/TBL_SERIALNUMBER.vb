' Maps a dbo.TBL_SERIALNUMBER row: a Guid primary key, a serial number string, and the creating
' user and time. Each setter writes only when the new value differs from the stored one. It
' brackets the write with PropertyChanging and PropertyChanged so a DataContext can capture
' original values and detect edits. There are no associations, and the length and not-null rules
' appear only in the column mappings, not in the setters.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SERIALNUMBER")>  _
Public Class TBL_SERIALNUMBER
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SERIALNUMBERID As System.Guid
    
    Private _SERIALNUMBER As String
    
    Private _CREATEDATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERIALNUMBERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SERIALNUMBERID() As System.Guid
        Get
            Return Me._SERIALNUMBERID
        End Get
        Set
            If ((Me._SERIALNUMBERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SERIALNUMBERID = value
                Me.SendPropertyChanged("SERIALNUMBERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter itself does not reject Nothing or strings longer than the 64 characters the
    ''' mapping records.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERIALNUMBER", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property SERIALNUMBER() As String
        Get
            Return Me._SERIALNUMBER
        End Get
        Set
            ' Ordinal comparison: serial numbers that differ only in letter case count as
            ' different values and trigger both events.
            If (String.Equals(Me._SERIALNUMBER, value) = false) Then
                Me.SendPropertyChanging
                Me._SERIALNUMBER = value
                Me.SendPropertyChanged("SERIALNUMBER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            ' Compares date and time together, so setting the same instant again leaves the row
            ' unmodified.
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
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
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises only when a listener has subscribed, reusing the shared empty-name argument.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Builds a new argument per call because, unlike the changing event, it names the property
    ''' that was written.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
