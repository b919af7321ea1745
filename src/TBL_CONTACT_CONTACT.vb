' Maps one row of dbo.TBL_CONTACT_CONTACT as a LINQ to SQL entity. The row pairs two contact
' Guids, gives a role to each side, and holds free-text details and create and edit audit columns.
' It holds no EntityRef, so both keys are plain columns that can change at any time without an
' exception. Each setter compares the old and new values, and only on a real change does it raise
' PropertyChanging, write the field, and raise PropertyChanged.
Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_CONTACT_CONTACT")> _
Public Class TBL_CONTACT_CONTACT
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single instance is reused for every PropertyChanging raise, since none of them names a
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID1 As Guid
    Private _CONTACTID2 As Guid
    Private _CONTACT1ROLE As String
    Private _CONTACT2ROLE As String
    Private _DETAILS As String
    Private _CREATEUSERID As Guid
    Private _CREATEDATE As Date
    Private _EDITUSERID As Nullable(Of Guid)
    Private _EDITDATE As Nullable(Of Date)

    ''' <summary>
    ''' CONTACTID1 and CONTACTID2 together form the primary key, and the pair is ordered: (a, b) and
    ''' (b, a) are distinct keys under this mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID1", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID1() As Guid
        Get
            Return Me._CONTACTID1
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACTID1 = value
                Me.SendPropertyChanged("CONTACTID1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID2", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID2() As Guid
        Get
            Return Me._CONTACTID2
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACTID2 = value
                Me.SendPropertyChanged("CONTACTID2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role may be Nothing. Assigning Nothing over Nothing raises no events, but Nothing and an
    ''' empty string compare as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT1ROLE", DbType:="NVarChar(128)")> _
    Public Property CONTACT1ROLE() As String
        Get
            Return Me._CONTACT1ROLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT1ROLE, value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACT1ROLE = value
                Me.SendPropertyChanged("CONTACT1ROLE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT2ROLE", DbType:="NVarChar(128)")> _
    Public Property CONTACT2ROLE() As String
        Get
            Return Me._CONTACT2ROLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT2ROLE, value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACT2ROLE = value
                Me.SendPropertyChanged("CONTACT2ROLE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves DETAILS out of LINQ to SQL's optimistic concurrency check, so a
    ''' concurrent edit to this column alone causes no conflict on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DETAILS, value) = False) Then
                Me.SendPropertyChanging()
                Me._DETAILS = value
                Me.SendPropertyChanged("DETAILS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class fills the audit columns; they hold whatever the caller or a query put
    ''' there.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CREATEUSERID() As Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CREATEUSERID = value) = False) Then
                Me.SendPropertyChanging()
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set(ByVal value As Date)
            ' Date equality compares ticks only, so a value with the same ticks but a different
            ' Kind counts as unchanged and raises nothing.
            If ((Me._CREATEDATE = value) = False) Then
                Me.SendPropertyChanging()
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property EDITUSERID() As Nullable(Of Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Nullable Equals treats two Nothings as equal and Nothing against any Guid as
            ' different, so moving from Nothing to a value always notifies.
            If (Me._EDITUSERID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")> _
    Public Property EDITDATE() As Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Same Nullable comparison as EDITUSERID, so clearing an already empty edit date
            ' raises no events.
            If (Me._EDITDATE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This must run before the field is written so that a change tracker listening here can still
    ''' see the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
