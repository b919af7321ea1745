' Maps each dbo.TBL_COMPANYQUERY row for LINQ to SQL. Each row is one condition line of a
' company's query, holding its position, parenthesis counts, logical operator, column, comparison
' operator, and up to two value ids or strings. Scalar setters compare the new value with the
' stored one, raise PropertyChanging, store the value, then raise PropertyChanged. Five EntityRef
' fields hold the related company, column, operator and two value rows, and each association
' setter keeps the object link, the parent's child collection and the matching foreign key field
' in step. Once an association has been loaded or assigned, its foreign key property refuses
' direct change, so from then on that key moves only through the association property.
Option Explicit On
Option Infer On


Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_COMPANYQUERY")>  _
Public Class TBL_COMPANYQUERY
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every row and every changing event, so a PropertyChanging listener is not told
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _COMPANYQUERYID As System.Guid
    
    Private _COMPANYID As System.Guid
    
    Private _QUERYVERSIONID As System.Guid
    
    ''' <summary>
    ''' SmallInt, so the range is -32768 to 32767; the TinyInt fields that follow are Bytes from 0
    ''' to 255.
    ''' </summary>
    Private _ORDINAL As Short
    
    Private _LEFTPAREN As Byte
    
    Private _RIGHTPAREN As Byte
    
    Private _LOGICALOPERATOR As Byte
    
    Private _COLUMNID As System.Guid
    
    Private _OPERATORID As Byte
    
    ''' <summary>
    ''' Nullable because the VALUEID columns allow NULL; each of the two value ids is tied to its
    ''' own TBL_SYSVALUE association further down.
    ''' </summary>
    Private _VALUEID1 As System.Nullable(Of Byte)
    
    Private _VALUEID2 As System.Nullable(Of Byte)
    
    ''' <summary>
    ''' Mapped to NVarChar(500); the setter does no length check, so the 500-character limit is left
    ''' to the column.
    ''' </summary>
    Private _VALUESTRING1 As String
    
    Private _VALUESTRING2 As String
    
    ''' <summary>
    ''' Each EntityRef holds the related row object for one foreign key, and
    ''' HasLoadedOrAssignedValue on it decides whether the matching key property may still be set
    ''' directly.
    ''' </summary>
    Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
    
    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    
    Private _TBL_SYSOPERATOR As EntityRef(Of TBL_SYSOPERATOR)
    
    Private _TBL_SYSVALUE As EntityRef(Of TBL_SYSVALUE)
    
    Private _VALUEID2TBL_SYSVALUE As EntityRef(Of TBL_SYSVALUE)
    
    ''' <summary>
    ''' Starts every association empty, so on a new row the foreign key properties can be set
    ''' directly until an association is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_SYSCOLUMN = New EntityRef(Of TBL_SYSCOLUMN)
        Me._TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        Me._TBL_SYSOPERATOR = New EntityRef(Of TBL_SYSOPERATOR)
        Me._TBL_SYSVALUE = New EntityRef(Of TBL_SYSVALUE)
        Me._VALUEID2TBL_SYSVALUE = New EntityRef(Of TBL_SYSVALUE)
    End Sub
    
    ''' <summary>
    ''' The single Guid primary key; assigning an equal Guid raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYQUERYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property COMPANYQUERYID() As System.Guid
        Get
            Return Me._COMPANYQUERYID
        End Get
        Set
            If ((Me._COMPANYQUERYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._COMPANYQUERYID = value
                Me.SendPropertyChanged("COMPANYQUERYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set
            If ((Me._COMPANYID = value)  _
                        = false) Then
                ' Once the company reference has been loaded or assigned, a direct COMPANYID
                ' change would disagree with that object, so the setter throws
                ' ForeignKeyReferenceAlreadyHasValueException and TBL_COMPANY must be set instead.
                ' The check runs only after the value is known to differ, so reassigning the same
                ' Guid never throws.
                If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._COMPANYID = value
                Me.SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property QUERYVERSIONID() As System.Guid
        Get
            Return Me._QUERYVERSIONID
        End Get
        Set
            If ((Me._QUERYVERSIONID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._QUERYVERSIONID = value
                Me.SendPropertyChanged("QUERYVERSIONID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
    Public Property ORDINAL() As Short
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEFTPAREN", DbType:="TinyInt NOT NULL")>  _
    Public Property LEFTPAREN() As Byte
        Get
            Return Me._LEFTPAREN
        End Get
        Set
            If ((Me._LEFTPAREN = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LEFTPAREN = value
                Me.SendPropertyChanged("LEFTPAREN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIGHTPAREN", DbType:="TinyInt NOT NULL")>  _
    Public Property RIGHTPAREN() As Byte
        Get
            Return Me._RIGHTPAREN
        End Get
        Set
            If ((Me._RIGHTPAREN = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._RIGHTPAREN = value
                Me.SendPropertyChanged("RIGHTPAREN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGICALOPERATOR", DbType:="TinyInt NOT NULL")>  _
    Public Property LOGICALOPERATOR() As Byte
        Get
            Return Me._LOGICALOPERATOR
        End Get
        Set
            If ((Me._LOGICALOPERATOR = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LOGICALOPERATOR = value
                Me.SendPropertyChanged("LOGICALOPERATOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set
            If ((Me._COLUMNID = value)  _
                        = false) Then
                ' Same guard as COMPANYID: after TBL_SYSCOLUMN is loaded or assigned, the column
                ' key can change only through that association.
                If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL")>  _
    Public Property OPERATORID() As Byte
        Get
            Return Me._OPERATORID
        End Get
        Set
            If ((Me._OPERATORID = value)  _
                        = false) Then
                ' After TBL_SYSOPERATOR is loaded or assigned, a different OPERATORID throws, and
                ' the operator must be changed through the association.
                If Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OPERATORID = value
                Me.SendPropertyChanged("OPERATORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID1", DbType:="TinyInt")>  _
    Public Property VALUEID1() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID1
        End Get
        Set
            ' Nullable Equals counts two Nothing values as no change, so clearing an already empty
            ' VALUEID1 passes even with TBL_SYSVALUE loaded; any real change in that state throws.
            If (Me._VALUEID1.Equals(value) = false) Then
                If Me._TBL_SYSVALUE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VALUEID1 = value
                Me.SendPropertyChanged("VALUEID1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID2", DbType:="TinyInt")>  _
    Public Property VALUEID2() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID2
        End Get
        Set
            If (Me._VALUEID2.Equals(value) = false) Then
                ' Guarded by the second value association rather than by TBL_SYSVALUE, so VALUEID1
                ' and VALUEID2 lock independently of each other.
                If Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VALUEID2 = value
                Me.SendPropertyChanged("VALUEID2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING1", DbType:="NVarChar(500)")>  _
    Public Property VALUESTRING1() As String
        Get
            Return Me._VALUESTRING1
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case, so changing abc to ABC raises both events, while Nothing to Nothing raises
            ' none.
            If (String.Equals(Me._VALUESTRING1, value) = false) Then
                Me.SendPropertyChanging
                Me._VALUESTRING1 = value
                Me.SendPropertyChanged("VALUESTRING1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING2", DbType:="NVarChar(500)")>  _
    Public Property VALUESTRING2() As String
        Get
            Return Me._VALUESTRING2
        End Get
        Set
            If (String.Equals(Me._VALUESTRING2, value) = false) Then
                Me.SendPropertyChanging
                Me._VALUESTRING2 = value
                Me.SendPropertyChanged("VALUESTRING2")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' COLUMNID here matches COLUMNID on TBL_SYSCOLUMN; the other side of the link is that column
    ''' object's TBL_COMPANYQUERY collection, which this setter keeps in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
        Get
            Return Me._TBL_SYSCOLUMN.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
            ' Proceeds when the object differs, or when the reference was never loaded or
            ' assigned, so assigning Nothing to an untouched reference still runs and marks it
            ' assigned. For example, on a new row with no column object, setting Nothing resets
            ' _COLUMNID to Guid.Empty.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The link is cleared before the old parent's collection drops this row, so
                    ' both sides already agree there is no parent while that collection updates.
                    Me._TBL_SYSCOLUMN.Entity = Nothing
                    previousValue.TBL_COMPANYQUERY.Remove(Me)
                End If
                Me._TBL_SYSCOLUMN.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_COMPANYQUERY.Add(Me)
                    ' Written to the field, not to the COLUMNID property, because the reference
                    ' now counts as assigned and the property's guard would throw; copying
                    ' value.COLUMNID keeps the object and the key in agreement.
                    Me._COLUMNID = value.COLUMNID
                Else
                    ' With no column object, the key falls back to Guid.Empty, the default of a
                    ' non-nullable Guid.
                    Me._COLUMNID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYSCOLUMN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means that setting this company reference to Nothing marks the row for deletion
    ''' when changes are submitted, instead of keeping it with an empty COMPANYID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return Me._TBL_COMPANY.Entity
        End Get
        Set
            Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_COMPANY.Entity = Nothing
                    previousValue.TBL_COMPANYQUERY.Remove(Me)
                End If
                Me._TBL_COMPANY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_COMPANYQUERY.Add(Me)
                    ' Written to the field so the COMPANYID guard, now armed by the assigned
                    ' reference, is not triggered.
                    Me._COMPANYID = value.COMPANYID
                Else
                    Me._COMPANYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_OPERATORID_FK", Storage:="_TBL_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", IsForeignKey:=true)>  _
    Public Property TBL_SYSOPERATOR() As TBL_SYSOPERATOR
        Get
            Return Me._TBL_SYSOPERATOR.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSOPERATOR = Me._TBL_SYSOPERATOR.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_SYSOPERATOR.Entity = Nothing
                    previousValue.TBL_COMPANYQUERY.Remove(Me)
                End If
                Me._TBL_SYSOPERATOR.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_COMPANYQUERY.Add(Me)
                    Me._OPERATORID = value.OPERATORID
                Else
                    ' Removing the operator sets OPERATORID to 0, the Byte default, since this
                    ' column is not nullable.
                    Me._OPERATORID = CType(Nothing,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSOPERATOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_VALUEID1_FK", Storage:="_TBL_SYSVALUE", ThisKey:="VALUEID1", OtherKey:="VALUEID", IsForeignKey:=true)>  _
    Public Property TBL_SYSVALUE() As TBL_SYSVALUE
        Get
            Return Me._TBL_SYSVALUE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSVALUE = Me._TBL_SYSVALUE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_SYSVALUE.Entity = Nothing
                    previousValue.TBL_COMPANYQUERY.Remove(Me)
                End If
                Me._TBL_SYSVALUE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_COMPANYQUERY.Add(Me)
                    Me._VALUEID1 = value.VALUEID
                Else
                    ' Unlike the non-nullable keys, clearing this association stores Nothing, so
                    ' VALUEID1 becomes NULL rather than 0.
                    Me._VALUEID1 = CType(Nothing,Global.System.Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("TBL_SYSVALUE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is paired with VALUEID2 and with the value object's COMPANYQUERY_VALUEID2_FK set. Keep the two pairs
    ''' apart, or the row lands in the wrong collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_VALUEID2_FK", Storage:="_VALUEID2TBL_SYSVALUE", ThisKey:="VALUEID2", OtherKey:="VALUEID", IsForeignKey:=true)>  _
    Public Property VALUEID2TBL_SYSVALUE() As TBL_SYSVALUE
        Get
            Return Me._VALUEID2TBL_SYSVALUE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSVALUE = Me._VALUEID2TBL_SYSVALUE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._VALUEID2TBL_SYSVALUE.Entity = Nothing
                    ' Here and in the Add below, this uses the parent's COMPANYQUERY_VALUEID2_FK
                    ' collection, while TBL_SYSVALUE uses TBL_COMPANYQUERY; when VALUEID1 and
                    ' VALUEID2 both point to one value row, this condition sits in both of its
                    ' collections.
                    previousValue.COMPANYQUERY_VALUEID2_FK.Remove(Me)
                End If
                Me._VALUEID2TBL_SYSVALUE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.COMPANYQUERY_VALUEID2_FK.Add(Me)
                    ' Copies the parent's VALUEID into the nullable field, so a linked value
                    ' always leaves VALUEID2 holding a value.
                    Me._VALUEID2 = value.VALUEID
                Else
                    Me._VALUEID2 = CType(Nothing,Global.System.Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("VALUEID2TBL_SYSVALUE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each scalar and association setter calls this before writing, passing the shared nameless
    ''' args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the field is stored; association setters pass the association's name, not the
    ''' name of the key field they also changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
