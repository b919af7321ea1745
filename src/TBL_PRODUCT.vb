' Maps each row of the dbo.TBL_PRODUCT table to a LINQ to SQL entity, exposing one property per
' column plus a set of related TBL_PRODUCTSERVICE rows. Each column setter compares the incoming
' value with the stored one and acts only on a real difference. On a difference it raises
' PropertyChanging, stores the field, then raises PropertyChanged with the column's property name.
' The change tracker relies on that before-and-after pair to mark the entity dirty. Callbacks on
' the related set rewrite each child's TBL_PRODUCT reference whenever a row is added or removed,
' so both ends of the relationship agree.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.TBL_PRODUCT")>  _
Public Class TBL_PRODUCT
    Implements INotifyPropertyChanging, INotifyPropertyChanged
  
  ''' <summary>
  ''' A single shared empty-name args object is reused for every PropertyChanging event on every
  ''' product instance.
  ''' </summary>
  Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
  
  Private _PRODUCTID As System.Guid
  
  Private _NAME As String
  
  Private _DESCRIPTION As String
  
  Private _CODE As String
  
  Private _TYPE As String
  
  Private _UNITOFISSUE As String
  
  Private _UNITCOST As Decimal
  
  Private _UNITPRICE As Decimal
  
  Private _PICTURE As System.Data.Linq.Binary
  
  Private _CREATEUSERID As System.Guid
  
  Private _CREATEDATE As Date
  
  Private _EDITUSERID As System.Nullable(Of System.Guid)
  
  Private _EDITDATE As System.Nullable(Of Date)
  
  Private _TBL_PRODUCTSERVICE As EntitySet(Of TBL_PRODUCTSERVICE)
  
  Public Sub New()
    MyBase.New
    ' The set is created here so TBL_PRODUCTSERVICE is never Nothing. Its callbacks fire on every
    ' add to and remove from the collection.
    Me._TBL_PRODUCTSERVICE = New EntitySet(Of TBL_PRODUCTSERVICE)(AddressOf Me.attach_TBL_PRODUCTSERVICE, AddressOf Me.detach_TBL_PRODUCTSERVICE)
  End Sub
  
  <Column(Storage:="_PRODUCTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
  Public Property PRODUCTID() As System.Guid
    Get
      Return Me._PRODUCTID
    End Get
    Set
      ' An unchanged key raises no events, so re-assigning the same Guid leaves the entity clean.
      If ((Me._PRODUCTID = value)  _
                  = false) Then
        Me.SendPropertyChanging
        Me._PRODUCTID = value
        Me.SendPropertyChanged("PRODUCTID")
      End If
    End Set
  End Property
  
  <Column(Storage:="_NAME", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
  Public Property NAME() As String
    Get
      Return Me._NAME
    End Get
    Set
      ' The static String.Equals tolerates Nothing on either side. For example, Nothing to Nothing
      ' is skipped, while "" to Nothing counts as a change.
      If (String.Equals(Me._NAME, value) = false) Then
        Me.SendPropertyChanging
        Me._NAME = value
        Me.SendPropertyChanged("NAME")
      End If
    End Set
  End Property
  
  <Column(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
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
  
  <Column(Storage:="_CODE", DbType:="NVarChar(64)")>  _
  Public Property CODE() As String
    Get
      Return Me._CODE
    End Get
    Set
      If (String.Equals(Me._CODE, value) = false) Then
        Me.SendPropertyChanging
        Me._CODE = value
        Me.SendPropertyChanged("CODE")
      End If
    End Set
  End Property
  
  <Column(Storage:="_TYPE", DbType:="NVarChar(128)")>  _
  Public Property TYPE() As String
    Get
      Return Me._TYPE
    End Get
    Set
      If (String.Equals(Me._TYPE, value) = false) Then
        Me.SendPropertyChanging
        Me._TYPE = value
        Me.SendPropertyChanged("TYPE")
      End If
    End Set
  End Property
  
  <Column(Storage:="_UNITOFISSUE", DbType:="NVarChar(32)")>  _
  Public Property UNITOFISSUE() As String
    Get
      Return Me._UNITOFISSUE
    End Get
    Set
      If (String.Equals(Me._UNITOFISSUE, value) = false) Then
        Me.SendPropertyChanging
        Me._UNITOFISSUE = value
        Me.SendPropertyChanged("UNITOFISSUE")
      End If
    End Set
  End Property
  
  <Column(Storage:="_UNITCOST", DbType:="Decimal(19,4) NOT NULL")>  _
  Public Property UNITCOST() As Decimal
    Get
      Return Me._UNITCOST
    End Get
    Set
      ' Decimal equality ignores trailing zeros, so changing 1.5 to 1.50 raises no events and
      ' leaves the entity unmodified.
      If ((Me._UNITCOST = value)  _
                  = false) Then
        Me.SendPropertyChanging
        Me._UNITCOST = value
        Me.SendPropertyChanged("UNITCOST")
      End If
    End Set
  End Property
  
  <Column(Storage:="_UNITPRICE", DbType:="Decimal(19,4) NOT NULL")>  _
  Public Property UNITPRICE() As Decimal
    Get
      Return Me._UNITPRICE
    End Get
    Set
      If ((Me._UNITPRICE = value)  _
                  = false) Then
        Me.SendPropertyChanging
        Me._UNITPRICE = value
        Me.SendPropertyChanged("UNITPRICE")
      End If
    End Set
  End Property
  
  ''' <summary>
  ''' UpdateCheck.Never keeps this large binary column out of the optimistic concurrency comparison
  ''' when an update is submitted, so a picture changed elsewhere does not cause a conflict here.
  ''' </summary>
  <Column(Storage:="_PICTURE", DbType:="VarBinary(MAX)", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
  Public Property PICTURE() As System.Data.Linq.Binary
    Get
      Return Me._PICTURE
    End Get
    Set
      ' Object.Equals is used because Binary is a reference type. It handles Nothing on either
      ' side, so clearing an absent picture raises nothing.
      If (Object.Equals(Me._PICTURE, value) = false) Then
        Me.SendPropertyChanging
        Me._PICTURE = value
        Me.SendPropertyChanged("PICTURE")
      End If
    End Set
  End Property
  
  <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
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
  
  <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
  Public Property CREATEDATE() As Date
    Get
      Return Me._CREATEDATE
    End Get
    Set
      If ((Me._CREATEDATE = value)  _
                  = false) Then
        Me.SendPropertyChanging
        Me._CREATEDATE = value
        Me.SendPropertyChanged("CREATEDATE")
      End If
    End Set
  End Property
  
  <Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
  Public Property EDITUSERID() As System.Nullable(Of System.Guid)
    Get
      Return Me._EDITUSERID
    End Get
    Set
      ' Nullable comparison treats two empty values as equal. Only an actual move between empty
      ' and a Guid, or between two Guids, raises events.
      If (Me._EDITUSERID.Equals(value) = false) Then
        Me.SendPropertyChanging
        Me._EDITUSERID = value
        Me.SendPropertyChanged("EDITUSERID")
      End If
    End Set
  End Property
  
  <Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
  Public Property EDITDATE() As System.Nullable(Of Date)
    Get
      Return Me._EDITDATE
    End Get
    Set
      If (Me._EDITDATE.Equals(value) = false) Then
        Me.SendPropertyChanging
        Me._EDITDATE = value
        Me.SendPropertyChanged("EDITDATE")
      End If
    End Set
  End Property
  
  ''' <summary>
  ''' Product services are linked by matching PRODUCTID. The SET NULL rule describes the foreign
  ''' key: deleting a product clears the reference in its service rows rather than deleting them.
  ''' </summary>
  <Association(Name:="PRODUCTSERVICE_PRODUCTID_FK", Storage:="_TBL_PRODUCTSERVICE", ThisKey:="PRODUCTID", OtherKey:="PRODUCTID", DeleteRule:="SET NULL")>  _
  Public Property TBL_PRODUCTSERVICE() As EntitySet(Of TBL_PRODUCTSERVICE)
    Get
      Return Me._TBL_PRODUCTSERVICE
    End Get
    Set
      ' Assign copies the given items into the existing set, so the instance built in the
      ' constructor, with its callbacks, is kept.
      Me._TBL_PRODUCTSERVICE.Assign(value)
    End Set
  End Property
  
  Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
  
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
  
  ''' <summary>
  ''' The event is raised before the field changes, which is when listeners can still read the old
  ''' value.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanging()
    If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                = true) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub
  
  ''' <summary>
  ''' Each call builds new args carrying the changed property's name, so listeners can tell which
  ''' column moved.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
    If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                = true) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End If
  End Sub
  
  ''' <summary>
  ''' A service added to this set has its TBL_PRODUCT pointed here. PropertyChanging is raised first
  ''' so this product is reported as changing too.
  ''' </summary>
  Private Sub attach_TBL_PRODUCTSERVICE(ByVal entity As TBL_PRODUCTSERVICE)
    Me.SendPropertyChanging
    entity.TBL_PRODUCT = Me
  End Sub
  
  ''' <summary>
  ''' A service removed from the set has its TBL_PRODUCT cleared, so it no longer refers to this
  ''' product.
  ''' </summary>
  Private Sub detach_TBL_PRODUCTSERVICE(ByVal entity As TBL_PRODUCTSERVICE)
    Me.SendPropertyChanging
    entity.TBL_PRODUCT = Nothing
  End Sub
End Class
