''' <summary>
''' Maps one row of dbo.TBL_PRODUCTSERVICE onto a LINQ to SQL entity, with one property per column
''' and two association properties linking it to TBL_OPPORTUNITY_PRODUCTSERVICE and TBL_PRODUCT.
''' Every column setter keeps the same order: compare with the stored value, raise PropertyChanging,
''' write the field, then raise PropertyChanged with the property name. A listener therefore sees
''' each real change once, and writes of an equal value raise nothing. The PRODUCTID column and the
''' TBL_PRODUCT reference share state: assigning the reference rewrites the key field, and once the
''' reference holds a value the key can no longer be set directly. DISCOUNTTYPE is computed by the
''' database from DISCOUNTTYPENUM rather than kept in step by this class.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PRODUCTSERVICE")> _
Public Class TBL_PRODUCTSERVICE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by all objects of this class and passed on every changing
    ''' notification, so PropertyChanging never tells a listener which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _PRODUCTSERVICEID As System.Guid

    Private _PRODUCTID As System.Nullable(Of System.Guid)

    Private _NAME As String

    Private _ITEMCODE As String

    Private _ITEMTYPE As String

    Private _QUANTITY As Decimal

    Private _UNITCOST As Decimal

    Private _UNITPRICE As Decimal

    Private _UNITDISCOUNT As Decimal

    Private _DISCOUNTTYPENUM As Byte

    Private _DISCOUNTPRICE As Decimal

    Private _EXTENDEDAMT As Decimal

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As Date

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of Date)

    Private _DISCOUNTTYPE As String

    Private _TBL_OPPORTUNITY_PRODUCTSERVICE As System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY_PRODUCTSERVICE)

    Private _TBL_PRODUCT As System.Data.Linq.EntityRef(Of TBL_PRODUCT)

    Public Sub New()
        MyBase.New()
        ' Both references start with no loaded or assigned value, which is what lets PRODUCTID be
        ' set directly on a new object until TBL_PRODUCT is assigned.
        _TBL_OPPORTUNITY_PRODUCTSERVICE = New System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY_PRODUCTSERVICE)()
        _TBL_PRODUCT = New System.Data.Linq.EntityRef(Of TBL_PRODUCT)()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTSERVICEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)> _
Public Property PRODUCTSERVICEID() As System.Guid
        Get
            Return Me._PRODUCTSERVICEID
        End Get
        Set
            ' Guid equality compares by value, so assigning an equal Guid raises no events and
            ' leaves the entity unchanged for tracking.
            If ((Me._PRODUCTSERVICEID = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._PRODUCTSERVICEID = value
                Me.SendPropertyChanged("PRODUCTSERVICEID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTID", DbType:="UniqueIdentifier")> _
Public Property PRODUCTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PRODUCTID
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus a Guid as
            ' different, so clearing a key that is already unset raises nothing.
            If (Me._PRODUCTID.Equals(value) = false) Then
                ' Once TBL_PRODUCT has been loaded or assigned, the key must change through that
                ' reference instead, so the exception is thrown before any event fires and before
                ' the field is touched.
                If (Me._TBL_PRODUCT.HasLoadedOrAssignedValue = true) Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PRODUCTID = value
                Me.SendPropertyChanged("PRODUCTID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(256)")> _
Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal, so Nothing to Nothing is no
            ' change, while "abc" to "ABC" counts as a change and is raised.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ITEMCODE", DbType:="NVarChar(64)")> _
Public Property ITEMCODE() As String
        Get
            Return Me._ITEMCODE
        End Get
        Set
            If (String.Equals(Me._ITEMCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._ITEMCODE = value
                Me.SendPropertyChanged("ITEMCODE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ITEMTYPE", DbType:="NVarChar(128)")> _
Public Property ITEMTYPE() As String
        Get
            Return Me._ITEMTYPE
        End Get
        Set
            If (String.Equals(Me._ITEMTYPE, value) = false) Then
                Me.SendPropertyChanging
                Me._ITEMTYPE = value
                Me.SendPropertyChanged("ITEMTYPE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUANTITY", DbType:="Decimal(16,2) NOT NULL")> _
Public Property QUANTITY() As Decimal
        Get
            Return Me._QUANTITY
        End Get
        Set
            ' Decimal equality ignores scale, so changing 2.0 to 2.00 is treated as no change and
            ' the new scale is not stored.
            If ((Me._QUANTITY = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._QUANTITY = value
                Me.SendPropertyChanged("QUANTITY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNITCOST", DbType:="Decimal(23,8) NOT NULL")> _
Public Property UNITCOST() As Decimal
        Get
            Return Me._UNITCOST
        End Get
        Set
            If ((Me._UNITCOST = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._UNITCOST = value
                Me.SendPropertyChanged("UNITCOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNITPRICE", DbType:="Decimal(23,8) NOT NULL")> _
Public Property UNITPRICE() As Decimal
        Get
            Return Me._UNITPRICE
        End Get
        Set
            If ((Me._UNITPRICE = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._UNITPRICE = value
                Me.SendPropertyChanged("UNITPRICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNITDISCOUNT", DbType:="Decimal(19,10) NOT NULL")> _
Public Property UNITDISCOUNT() As Decimal
        Get
            Return Me._UNITDISCOUNT
        End Get
        Set
            If ((Me._UNITDISCOUNT = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._UNITDISCOUNT = value
                Me.SendPropertyChanged("UNITDISCOUNT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only 0 and 1 have distinct meanings in the DISCOUNTTYPE expression below; any other byte is
    ''' still accepted here unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISCOUNTTYPENUM", DbType:="TinyInt NOT NULL")> _
Public Property DISCOUNTTYPENUM() As Byte
        Get
            Return Me._DISCOUNTTYPENUM
        End Get
        Set
            If ((Me._DISCOUNTTYPENUM = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._DISCOUNTTYPENUM = value
                Me.SendPropertyChanged("DISCOUNTTYPENUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISCOUNTPRICE", DbType:="Decimal(23,8) NOT NULL")> _
Public Property DISCOUNTPRICE() As Decimal
        Get
            Return Me._DISCOUNTPRICE
        End Get
        Set
            If ((Me._DISCOUNTPRICE = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._DISCOUNTPRICE = value
                Me.SendPropertyChanged("DISCOUNTPRICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENDEDAMT", DbType:="Decimal(23,8) NOT NULL")> _
Public Property EXTENDEDAMT() As Decimal
        Get
            Return Me._EXTENDEDAMT
        End Get
        Set
            If ((Me._EXTENDEDAMT = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._EXTENDEDAMT = value
                Me.SendPropertyChanged("EXTENDEDAMT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value) _
                        = false) Then
                Me.SendPropertyChanging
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
        Set
            If ((Me._CREATEDATE = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")> _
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
    ''' Computed on the server from DISCOUNTTYPENUM: 0 gives Percentage, 1 gives Amount, and any
    ''' other value, for example 5, falls back to Percentage. Being database-generated with
    ''' AutoSync.Always, it is read back from the database after each insert and update, so a value
    ''' written through this setter does not survive a submit; UpdateCheck.Never keeps it out of
    ''' optimistic concurrency checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISCOUNTTYPE", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="NVarChar(10) NOT NULL", CanBeNull:=false, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never, Expression:="(case when [DISCOUNTTYPENUM]=(0) then N'Percentage' when [DISCOUNTTYPENUM]=(1) then N'Amount' "& _ 
            "else N'Percentage' end)")> _
Public Property DISCOUNTTYPE() As String
        Get
            Return Me._DISCOUNTTYPE
        End Get
        Set
            If (String.Equals(Me._DISCOUNTTYPE, value) = false) Then
                Me.SendPropertyChanging
                Me._DISCOUNTTYPE = value
                Me.SendPropertyChanged("DISCOUNTTYPE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unique, non-foreign-key side of the link: the matching TBL_OPPORTUNITY_PRODUCTSERVICE row
    ''' holds this PRODUCTSERVICEID as its key, and deleting this row cascades to it in the
    ''' database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_PRODUCTSERVICE_PRODUCTSERVICEID_FK", Storage:="_TBL_OPPORTUNITY_PRODUCTSERVICE", ThisKey:="PRODUCTSERVICEID", OtherKey:="PRODUCTSERVICEID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="CASCADE")> _
Public Property TBL_OPPORTUNITY_PRODUCTSERVICE() As TBL_OPPORTUNITY_PRODUCTSERVICE
        Get
            Return Me._TBL_OPPORTUNITY_PRODUCTSERVICE.Entity
        End Get
        Set
            Dim previousValue As TBL_OPPORTUNITY_PRODUCTSERVICE = Me._TBL_OPPORTUNITY_PRODUCTSERVICE.Entity
            ' The second test lets the assignment proceed when the reference was never loaded or
            ' assigned, so an equal value such as Nothing on a fresh object still goes through the
            ' steps below.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._TBL_OPPORTUNITY_PRODUCTSERVICE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    ' The local reference is cleared before the old entity's back-reference is
                    ' reset, so during that call this side already holds Nothing.
                    Me._TBL_OPPORTUNITY_PRODUCTSERVICE.Entity = Nothing
                    previousValue.TBL_PRODUCTSERVICE = Nothing
                End If
                ' The new entity is stored first and then pointed back at this object, keeping
                ' both ends of the one-to-one link in step.
                Me._TBL_OPPORTUNITY_PRODUCTSERVICE.Entity = value
                If (Object.Equals(value, Nothing) = false) Then
                    value.TBL_PRODUCTSERVICE = Me
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY_PRODUCTSERVICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign-key side of the link to TBL_PRODUCT: PRODUCTID on this row references PRODUCTID on
    ''' the product, and the key field is maintained from this reference.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PRODUCTSERVICE_PRODUCTID_FK", Storage:="_TBL_PRODUCT", ThisKey:="PRODUCTID", OtherKey:="PRODUCTID", IsForeignKey:=true)> _
Public Property TBL_PRODUCT() As TBL_PRODUCT
        Get
            Return Me._TBL_PRODUCT.Entity
        End Get
        Set
            Dim previousValue As TBL_PRODUCT = Me._TBL_PRODUCT.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._TBL_PRODUCT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._TBL_PRODUCT.Entity = Nothing
                    ' The row is removed from the old product's TBL_PRODUCTSERVICE collection
                    ' after this reference is cleared, so it leaves that product's set before
                    ' joining the new one.
                    previousValue.TBL_PRODUCTSERVICE.Remove(Me)
                End If
                Me._TBL_PRODUCT.Entity = value
                If ((value Is Nothing) _
                            = false) Then
                    value.TBL_PRODUCTSERVICE.Add(Me)
                    ' Writes the field rather than the PRODUCTID property, because the property
                    ' would throw now that the reference holds a value; no separate PRODUCTID
                    ' event is raised, only the TBL_PRODUCT one. For example, assigning a product
                    ' whose PRODUCTID is G sets this row's PRODUCTID to G.
                    Me._PRODUCTID = value.PRODUCTID
                Else
                    ' Detaching the product also clears the nullable key, so PRODUCTID reads
                    ' Nothing afterwards.
                    Me._PRODUCTID = Nothing
                End If
                Me.SendPropertyChanged("TBL_PRODUCT")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called by every setter before its field changes, letting a listener such as a change tracker
    ''' copy the original values first; nothing is raised when no one is subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raised after the field is written, with a new event args object per call carrying the column
    ''' property name or, for references, the association property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
