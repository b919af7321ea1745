' Maps a dbo.TBL_SECONDARY row: two Guid columns, SECONDARYID and CONTACTID, that together form
' the primary key, plus the creating user and time. There are no associations, so each property is
' a plain field behind a setter. The setter compares old and new values and, only on a difference,
' raises PropertyChanging before the write and PropertyChanged after it. Those events let a
' DataContext snapshot the row before its first modification and later detect which columns
' changed.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SECONDARY")>  _
Public Class TBL_SECONDARY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One reusable argument object, because the changing event names no property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SECONDARYID As System.Guid
    
    Private _CONTACTID As System.Guid
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Part of a two-column key: a row is identified by this value together with CONTACTID, so the
    ''' same SECONDARYID may appear with different contacts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SECONDARYID() As System.Guid
        Get
            Return Me._SECONDARYID
        End Get
        Set
            ' Reassigning an identical Guid raises nothing, so the row is not marked as changed.
            If ((Me._SECONDARYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SECONDARYID = value
                Me.SendPropertyChanged("SECONDARYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            ' Date equality compares the full date and time, so a value that differs by even one
            ' tick counts as a change.
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Skips raising when nothing is subscribed; the event field stays Nothing until a handler
    ''' attaches.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a new argument per call because it carries the property name listeners use to tell
    ''' which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
