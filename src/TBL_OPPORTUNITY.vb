' Maps one row of the dbo.TBL_OPPORTUNITY table to an object that LINQ to SQL can load, track and
' save, and links it to its related rows. Scalar properties hold column values, and the EntitySet
' and EntityRef fields hold rows on either side of each foreign key. Every setter that changes a
' value raises PropertyChanging before the write and PropertyChanged after it, which is how a
' DataContext learns which rows need saving. Collection edits go through the attach and detach
' callbacks passed in by the constructor, and reference setters keep each key column in step with
' the object it points to.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Each ColumnAttribute names a private field as its Storage, so when LINQ to SQL fills an object
''' from a query it writes those fields directly: setters, their checks and their events run only
''' when other code assigns the properties.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_OPPORTUNITY")>  _
Public Class TBL_OPPORTUNITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event, so
    ''' listeners learn that something is about to change but not which property, and no allocation
    ''' is made per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _OPPORTUNITYID As System.Guid
    
    Private _NAME As String
    
    Private _STATUSNUM As Byte
    
    Private _ISPRIVATE As Boolean
    
    Private _OPENDATE As Date
    
    Private _ESTIMATEDCLOSEDATE As Date
    
    ''' <summary>
    ''' Nullable because the column allows NULL; the DAYSOPEN expression reads this column for rows
    ''' whose STATUSNUM is neither 0 nor 3.
    ''' </summary>
    Private _ACTUALCLOSEDATE As System.Nullable(Of Date)
    
    Private _COMPETITOR As String
    
    Private _STAGEID As System.Guid
    
    Private _SOURCE As String
    
    Private _CLOSEREASON As String
    
    Private _TOTALEXTENDEDAMT As Decimal
    
    Private _PROBABILITYPCT As Byte
    
    Private _GROSSMARGINAMT As System.Nullable(Of Decimal)
    
    Private _MANAGEUSERID As System.Guid
    
    Private _USER1 As String
    
    Private _USER2 As System.Nullable(Of Date)
    
    Private _USER3 As String
    
    Private _USER4 As String
    
    Private _USER5 As String
    
    Private _USER6 As String
    
    Private _USER7 As String
    
    Private _USER8 As String
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    ''' <summary>
    ''' Unlike CREATEUSERID and MANAGEUSERID this key is nullable, so clearing EDITUSER leaves a
    ''' null here instead of a Guid.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    Private _IMPORTDATE As System.Nullable(Of Date)
    
    Private _WEIGHTEDAMT As Decimal
    
    Private _CUST_Whatistheirpain_011807095 As String
    
    Private _CUST_MajorObstacle_012106520 As String
    
    Private _CUST_CurrentlyUsing_014311155 As String
    
    Private _CUST_Budget_014353244 As String
    
    Private _CUST_DecisionBasedon_014647382 As String
    
    ''' <summary>
    ''' Filled by the database from the expression on DAYSOPEN, not computed anywhere in this class.
    ''' </summary>
    Private _DAYSOPEN As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Child collections keyed by OPPORTUNITYID; each is created in the constructor with callbacks
    ''' that keep the child's back reference in step.
    ''' </summary>
    Private _TBL_ADDRESS As EntitySet(Of TBL_ADDRESS)
    
    Private _TBL_COMPANY_OPPORTUNITY As EntitySet(Of TBL_COMPANY_OPPORTUNITY)
    
    Private _TBL_CONTACT_OPPORTUNITY As EntitySet(Of TBL_CONTACT_OPPORTUNITY)
    
    Private _TBL_EMAIL As EntitySet(Of TBL_EMAIL)
    
    Private _TBL_GROUP_OPPORTUNITY As EntitySet(Of TBL_GROUP_OPPORTUNITY)
    
    Private _TBL_OPPORTUNITY_ACL As EntitySet(Of TBL_OPPORTUNITY_ACL)
    
    Private _TBL_OPPORTUNITY_ACTIVITY As EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)
    
    ''' <summary>
    ''' Three separate references point at TBL_ACCESSOR rows (creator, editor, manager), each tied
    ''' to its own key column and to its own collection on the other side.
    ''' </summary>
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
    
    Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)
    
    Private _TBL_OPPORTUNITY_HISTORY As EntitySet(Of TBL_OPPORTUNITY_HISTORY)
    
    Private _MANAGEUSER As EntityRef(Of TBL_ACCESSOR)
    
    Private _TBL_OPPORTUNITY_NOTE As EntitySet(Of TBL_OPPORTUNITY_NOTE)
    
    Private _TBL_OPPORTUNITY_PRODUCTSERVICE As EntitySet(Of TBL_OPPORTUNITY_PRODUCTSERVICE)
    
    Private _TBL_STAGE As EntityRef(Of TBL_STAGE)
    
    Private _TBL_PHONE As EntitySet(Of TBL_PHONE)
    
    ''' <summary>
    ''' Builds empty related-row holders only; no key or column gets a value here, so OPPORTUNITYID
    ''' stays at its default until the caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The two delegates run whenever an item is added to or removed from the set, including
        ' through Assign, which is how children get their TBL_OPPORTUNITY reference set or
        ' cleared.
        Me._TBL_ADDRESS = New EntitySet(Of TBL_ADDRESS)(AddressOf Me.attach_TBL_ADDRESS, AddressOf Me.detach_TBL_ADDRESS)
        Me._TBL_COMPANY_OPPORTUNITY = New EntitySet(Of TBL_COMPANY_OPPORTUNITY)(AddressOf Me.attach_TBL_COMPANY_OPPORTUNITY, AddressOf Me.detach_TBL_COMPANY_OPPORTUNITY)
        Me._TBL_CONTACT_OPPORTUNITY = New EntitySet(Of TBL_CONTACT_OPPORTUNITY)(AddressOf Me.attach_TBL_CONTACT_OPPORTUNITY, AddressOf Me.detach_TBL_CONTACT_OPPORTUNITY)
        Me._TBL_EMAIL = New EntitySet(Of TBL_EMAIL)(AddressOf Me.attach_TBL_EMAIL, AddressOf Me.detach_TBL_EMAIL)
        Me._TBL_GROUP_OPPORTUNITY = New EntitySet(Of TBL_GROUP_OPPORTUNITY)(AddressOf Me.attach_TBL_GROUP_OPPORTUNITY, AddressOf Me.detach_TBL_GROUP_OPPORTUNITY)
        Me._TBL_OPPORTUNITY_ACL = New EntitySet(Of TBL_OPPORTUNITY_ACL)(AddressOf Me.attach_TBL_OPPORTUNITY_ACL, AddressOf Me.detach_TBL_OPPORTUNITY_ACL)
        Me._TBL_OPPORTUNITY_ACTIVITY = New EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)(AddressOf Me.attach_TBL_OPPORTUNITY_ACTIVITY, AddressOf Me.detach_TBL_OPPORTUNITY_ACTIVITY)
        ' A new EntityRef reports HasLoadedOrAssignedValue as False until a value is loaded or
        ' assigned, which is what lets the matching key setter work on a fresh object.
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
        Me._EDITUSER = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_OPPORTUNITY_HISTORY = New EntitySet(Of TBL_OPPORTUNITY_HISTORY)(AddressOf Me.attach_TBL_OPPORTUNITY_HISTORY, AddressOf Me.detach_TBL_OPPORTUNITY_HISTORY)
        Me._MANAGEUSER = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_OPPORTUNITY_NOTE = New EntitySet(Of TBL_OPPORTUNITY_NOTE)(AddressOf Me.attach_TBL_OPPORTUNITY_NOTE, AddressOf Me.detach_TBL_OPPORTUNITY_NOTE)
        Me._TBL_OPPORTUNITY_PRODUCTSERVICE = New EntitySet(Of TBL_OPPORTUNITY_PRODUCTSERVICE)(AddressOf Me.attach_TBL_OPPORTUNITY_PRODUCTSERVICE, AddressOf Me.detach_TBL_OPPORTUNITY_PRODUCTSERVICE)
        Me._TBL_STAGE = New EntityRef(Of TBL_STAGE)()
        Me._TBL_PHONE = New EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
    End Sub
    
    ''' <summary>
    ''' The primary key has no IsDbGenerated flag, so the caller must give it a value before insert;
    ''' LINQ to SQL rejects a change to the identity of an object it already tracks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property OPPORTUNITYID() As System.Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            ' Assigning the value it already holds raises no events, so the row is not marked as
            ' changed.
            If ((Me._OPPORTUNITYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._OPPORTUNITYID = value
                Me.SendPropertyChanged("OPPORTUNITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not check length; a name longer than the 64 characters the column allows is
    ''' only rejected when it is sent to the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64)")>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' String.Equals compares by ordinal, so "Acme" to "acme" counts as a change and raises
            ' both events, while Nothing to Nothing does not.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The values 0 and 3 select the branch of the DAYSOPEN expression that counts up to today
    ''' instead of up to ACTUALCLOSEDATE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
    Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._STATUSNUM = value
                Me.SendPropertyChanged("STATUSNUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>  _
    Public Property ISPRIVATE() As Boolean
        Get
            Return Me._ISPRIVATE
        End Get
        Set
            If ((Me._ISPRIVATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPRIVATE = value
                Me.SendPropertyChanged("ISPRIVATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPENDATE", DbType:="DateTime NOT NULL")>  _
    Public Property OPENDATE() As Date
        Get
            Return Me._OPENDATE
        End Get
        Set
            If ((Me._OPENDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._OPENDATE = value
                Me.SendPropertyChanged("OPENDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ESTIMATEDCLOSEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ESTIMATEDCLOSEDATE() As Date
        Get
            Return Me._ESTIMATEDCLOSEDATE
        End Get
        Set
            If ((Me._ESTIMATEDCLOSEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ESTIMATEDCLOSEDATE = value
                Me.SendPropertyChanged("ESTIMATEDCLOSEDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTUALCLOSEDATE", DbType:="DateTime")>  _
    Public Property ACTUALCLOSEDATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTUALCLOSEDATE
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any date, so clearing a set date raises the events once.
            If (Me._ACTUALCLOSEDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ACTUALCLOSEDATE = value
                Me.SendPropertyChanged("ACTUALCLOSEDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPETITOR", DbType:="NVarChar(128)")>  _
    Public Property COMPETITOR() As String
        Get
            Return Me._COMPETITOR
        End Get
        Set
            If (String.Equals(Me._COMPETITOR, value) = false) Then
                Me.SendPropertyChanging
                Me._COMPETITOR = value
                Me.SendPropertyChanged("COMPETITOR")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This key is also written by the TBL_STAGE setter; the two must not both be used on one
    ''' object once the stage is known.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property STAGEID() As System.Guid
        Get
            Return Me._STAGEID
        End Get
        Set
            If ((Me._STAGEID = value)  _
                        = false) Then
                ' Once the stage object has been loaded or assigned, changing only the key would
                ' leave it pointing at a different row, so the setter throws and the caller must
                ' assign TBL_STAGE instead.
                If Me._TBL_STAGE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._STAGEID = value
                Me.SendPropertyChanged("STAGEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOURCE", DbType:="NVarChar(64)")>  _
    Public Property SOURCE() As String
        Get
            Return Me._SOURCE
        End Get
        Set
            If (String.Equals(Me._SOURCE, value) = false) Then
                Me.SendPropertyChanging
                Me._SOURCE = value
                Me.SendPropertyChanged("SOURCE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLOSEREASON", DbType:="NVarChar(128)")>  _
    Public Property CLOSEREASON() As String
        Get
            Return Me._CLOSEREASON
        End Get
        Set
            If (String.Equals(Me._CLOSEREASON, value) = false) Then
                Me.SendPropertyChanging
                Me._CLOSEREASON = value
                Me.SendPropertyChanged("CLOSEREASON")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(17,2) holds two decimal places in the database; the setter keeps whatever scale the
    ''' caller passes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOTALEXTENDEDAMT", DbType:="Decimal(17,2) NOT NULL")>  _
    Public Property TOTALEXTENDEDAMT() As Decimal
        Get
            Return Me._TOTALEXTENDEDAMT
        End Get
        Set
            If ((Me._TOTALEXTENDEDAMT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TOTALEXTENDEDAMT = value
                Me.SendPropertyChanged("TOTALEXTENDEDAMT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Accepts any Byte from 0 to 255 as TinyInt does; no narrower range is checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROBABILITYPCT", DbType:="TinyInt NOT NULL")>  _
    Public Property PROBABILITYPCT() As Byte
        Get
            Return Me._PROBABILITYPCT
        End Get
        Set
            If ((Me._PROBABILITYPCT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._PROBABILITYPCT = value
                Me.SendPropertyChanged("PROBABILITYPCT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROSSMARGINAMT", DbType:="Decimal(17,2)")>  _
    Public Property GROSSMARGINAMT() As System.Nullable(Of Decimal)
        Get
            Return Me._GROSSMARGINAMT
        End Get
        Set
            If (Me._GROSSMARGINAMT.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GROSSMARGINAMT = value
                Me.SendPropertyChanged("GROSSMARGINAMT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with the MANAGEUSER reference in the same way STAGEID is paired with TBL_STAGE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property MANAGEUSERID() As System.Guid
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            If ((Me._MANAGEUSERID = value)  _
                        = false) Then
                ' Throws once MANAGEUSER has a loaded or assigned value; change the manager by
                ' assigning MANAGEUSER, which writes this key itself.
                If Me._MANAGEUSER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._MANAGEUSERID = value
                Me.SendPropertyChanged("MANAGEUSERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This column allows 10 characters, fewer than the other USER text columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER1", DbType:="NVarChar(10)")>  _
    Public Property USER1() As String
        Get
            Return Me._USER1
        End Get
        Set
            If (String.Equals(Me._USER1, value) = false) Then
                Me.SendPropertyChanging
                Me._USER1 = value
                Me.SendPropertyChanged("USER1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER2", DbType:="DateTime")>  _
    Public Property USER2() As System.Nullable(Of Date)
        Get
            Return Me._USER2
        End Get
        Set
            If (Me._USER2.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._USER2 = value
                Me.SendPropertyChanged("USER2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER3", DbType:="NVarChar(64)")>  _
    Public Property USER3() As String
        Get
            Return Me._USER3
        End Get
        Set
            If (String.Equals(Me._USER3, value) = false) Then
                Me.SendPropertyChanging
                Me._USER3 = value
                Me.SendPropertyChanged("USER3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER4", DbType:="NVarChar(64)")>  _
    Public Property USER4() As String
        Get
            Return Me._USER4
        End Get
        Set
            If (String.Equals(Me._USER4, value) = false) Then
                Me.SendPropertyChanging
                Me._USER4 = value
                Me.SendPropertyChanged("USER4")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER5", DbType:="NVarChar(64)")>  _
    Public Property USER5() As String
        Get
            Return Me._USER5
        End Get
        Set
            If (String.Equals(Me._USER5, value) = false) Then
                Me.SendPropertyChanging
                Me._USER5 = value
                Me.SendPropertyChanged("USER5")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER6", DbType:="NVarChar(64)")>  _
    Public Property USER6() As String
        Get
            Return Me._USER6
        End Get
        Set
            If (String.Equals(Me._USER6, value) = false) Then
                Me.SendPropertyChanging
                Me._USER6 = value
                Me.SendPropertyChanged("USER6")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER7", DbType:="NVarChar(64)")>  _
    Public Property USER7() As String
        Get
            Return Me._USER7
        End Get
        Set
            If (String.Equals(Me._USER7, value) = false) Then
                Me.SendPropertyChanging
                Me._USER7 = value
                Me.SendPropertyChanged("USER7")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER8", DbType:="NVarChar(64)")>  _
    Public Property USER8() As String
        Get
            Return Me._USER8
        End Get
        Set
            If (String.Equals(Me._USER8, value) = false) Then
                Me.SendPropertyChanging
                Me._USER8 = value
                Me.SendPropertyChanged("USER8")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with the reference named TBL_ACCESSOR rather than a CREATEUSER property, so that is
    ''' the property to assign when changing the creator.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                ' Guards against the key and the loaded TBL_ACCESSOR object disagreeing; the check
                ' is skipped when the new value equals the old.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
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
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable key, so a row may have no editor; setting Nothing here is allowed while EDITUSER is
    ''' still unloaded and unassigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Nullable Equals makes Nothing to Nothing a no-op, so the foreign key check below
            ' only runs on a real change.
            If (Me._EDITUSERID.Equals(value) = false) Then
                If Me._EDITUSER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORTDATE", DbType:="DateTime")>  _
    Public Property IMPORTDATE() As System.Nullable(Of Date)
        Get
            Return Me._IMPORTDATE
        End Get
        Set
            If (Me._IMPORTDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IMPORTDATE = value
                Me.SendPropertyChanged("IMPORTDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; nothing in this class derives it from TOTALEXTENDEDAMT or PROBABILITYPCT.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEIGHTEDAMT", DbType:="Decimal(17,2) NOT NULL")>  _
    Public Property WEIGHTEDAMT() As Decimal
        Get
            Return Me._WEIGHTEDAMT
        End Get
        Set
            If ((Me._WEIGHTEDAMT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._WEIGHTEDAMT = value
                Me.SendPropertyChanged("WEIGHTEDAMT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never keeps this column out of the optimistic concurrency check, so an update
    ''' does not fail when another user changed only this text; the other columns without that flag
    ''' take part in it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_Whatistheirpain_011807095", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CUST_Whatistheirpain_011807095() As String
        Get
            Return Me._CUST_Whatistheirpain_011807095
        End Get
        Set
            If (String.Equals(Me._CUST_Whatistheirpain_011807095, value) = false) Then
                Me.SendPropertyChanging
                Me._CUST_Whatistheirpain_011807095 = value
                Me.SendPropertyChanged("CUST_Whatistheirpain_011807095")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_MajorObstacle_012106520", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CUST_MajorObstacle_012106520() As String
        Get
            Return Me._CUST_MajorObstacle_012106520
        End Get
        Set
            If (String.Equals(Me._CUST_MajorObstacle_012106520, value) = false) Then
                Me.SendPropertyChanging
                Me._CUST_MajorObstacle_012106520 = value
                Me.SendPropertyChanged("CUST_MajorObstacle_012106520")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the two preceding custom columns this one is limited to 50 characters and takes part
    ''' in the concurrency check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_CurrentlyUsing_014311155", DbType:="NVarChar(50)")>  _
    Public Property CUST_CurrentlyUsing_014311155() As String
        Get
            Return Me._CUST_CurrentlyUsing_014311155
        End Get
        Set
            If (String.Equals(Me._CUST_CurrentlyUsing_014311155, value) = false) Then
                Me.SendPropertyChanging
                Me._CUST_CurrentlyUsing_014311155 = value
                Me.SendPropertyChanged("CUST_CurrentlyUsing_014311155")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_Budget_014353244", DbType:="NVarChar(50)")>  _
    Public Property CUST_Budget_014353244() As String
        Get
            Return Me._CUST_Budget_014353244
        End Get
        Set
            If (String.Equals(Me._CUST_Budget_014353244, value) = false) Then
                Me.SendPropertyChanging
                Me._CUST_Budget_014353244 = value
                Me.SendPropertyChanged("CUST_Budget_014353244")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUST_DecisionBasedon_014647382", DbType:="NVarChar(70)")>  _
    Public Property CUST_DecisionBasedon_014647382() As String
        Get
            Return Me._CUST_DecisionBasedon_014647382
        End Get
        Set
            If (String.Equals(Me._CUST_DecisionBasedon_014647382, value) = false) Then
                Me.SendPropertyChanging
                Me._CUST_DecisionBasedon_014647382 = value
                Me.SendPropertyChanged("CUST_DecisionBasedon_014647382")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The database computes this value: for STATUSNUM 0 or 3 it counts days from OPENDATE to the
    ''' current UTC date, otherwise to ACTUALCLOSEDATE. A row opened ten days ago with STATUSNUM 0
    ''' reads 10; a row with another status and no ACTUALCLOSEDATE reads Nothing, since DATEDIFF
    ''' with NULL gives NULL. AutoSync.Always reloads it after every insert and update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DAYSOPEN", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(case when [STATUSNUM]=(3) OR [STATUSNUM]=(0) then datediff(day,[OPENDATE],getutcdate()) else datediff(day,[OPENDATE],[ACTUALCLOSEDATE]) end)")>  _
    Public Property DAYSOPEN() As System.Nullable(Of Integer)
        Get
            Return Me._DAYSOPEN
        End Get
        Set
            ' Values set here are not saved, since the column is database generated; they last
            ' only until the next reload after a submit.
            If (Me._DAYSOPEN.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DAYSOPEN = value
                Me.SendPropertyChanged("DAYSOPEN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey and OtherKey both name OPPORTUNITYID, so the set holds child rows whose
    ''' OPPORTUNITYID equals this row's key; the mapping records a cascading delete rule for the
    ''' foreign key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_OPPORTUNITYID_FK", Storage:="_TBL_ADDRESS", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_ADDRESS() As EntitySet(Of TBL_ADDRESS)
        Get
            Return Me._TBL_ADDRESS
        End Get
        Set
            ' Assign replaces the set's contents with the given items, running the detach callback
            ' for each item removed and the attach callback for each item added.
            Me._TBL_ADDRESS.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_COMPANY_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_COMPANY_OPPORTUNITY() As EntitySet(Of TBL_COMPANY_OPPORTUNITY)
        Get
            Return Me._TBL_COMPANY_OPPORTUNITY
        End Get
        Set
            Me._TBL_COMPANY_OPPORTUNITY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_CONTACT_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_CONTACT_OPPORTUNITY() As EntitySet(Of TBL_CONTACT_OPPORTUNITY)
        Get
            Return Me._TBL_CONTACT_OPPORTUNITY
        End Get
        Set
            Me._TBL_CONTACT_OPPORTUNITY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EMAIL_OPPORTUNITYID_FK", Storage:="_TBL_EMAIL", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_EMAIL() As EntitySet(Of TBL_EMAIL)
        Get
            Return Me._TBL_EMAIL
        End Get
        Set
            Me._TBL_EMAIL.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_GROUP_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_GROUP_OPPORTUNITY() As EntitySet(Of TBL_GROUP_OPPORTUNITY)
        Get
            Return Me._TBL_GROUP_OPPORTUNITY
        End Get
        Set
            Me._TBL_GROUP_OPPORTUNITY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_ACL_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY_ACL", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_ACL() As EntitySet(Of TBL_OPPORTUNITY_ACL)
        Get
            Return Me._TBL_OPPORTUNITY_ACL
        End Get
        Set
            Me._TBL_OPPORTUNITY_ACL.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_ACTIVITY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY_ACTIVITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_ACTIVITY() As EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)
        Get
            Return Me._TBL_OPPORTUNITY_ACTIVITY
        End Get
        Set
            Me._TBL_OPPORTUNITY_ACTIVITY.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Points at the TBL_ACCESSOR row named by CREATEUSERID and keeps that row's TBL_OPPORTUNITY
    ''' collection in step with this object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The second test makes the first assignment always run, even when assigning Nothing
            ' to an empty reference, so the EntityRef is marked as assigned and the key is
            ' written.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared before the old parent's collection is told to remove
                ' this object, so any callback that sets this property back to Nothing finds it
                ' already Nothing and assigned and stops at the check above.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY.Remove(Me)
                End If
                ' Set before adding to the new parent's collection, so a callback from that Add
                ' that assigns this same value sees no change and returns without repeating the
                ' work.
                Me._TBL_ACCESSOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY.Add(Me)
                    ' Writes the backing field, not the CREATEUSERID property, so the foreign key
                    ' check there is not triggered and only one PropertyChanged (for TBL_ACCESSOR)
                    ' is raised.
                    Me._CREATEUSERID = value.ACCESSORID
                Else
                    ' CREATEUSERID is not nullable, so clearing the reference stores the Guid
                    ' type's default value in the key field.
                    Me._CREATEUSERID = CType(Nothing,System.Guid)
                End If
                ' The event names the reference property only; listeners watching CREATEUSERID get
                ' no separate notice that the key changed.
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same steps as TBL_ACCESSOR, but keyed by EDITUSERID and kept in step with the accessor's
    ''' OPPORTUNITY_EDITUSERID_FK collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
    Public Property EDITUSER() As TBL_ACCESSOR
        Get
            Return Me._EDITUSER.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._EDITUSER.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._EDITUSER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._EDITUSER.Entity = Nothing
                    previousValue.OPPORTUNITY_EDITUSERID_FK.Remove(Me)
                End If
                Me._EDITUSER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OPPORTUNITY_EDITUSERID_FK.Add(Me)
                    Me._EDITUSERID = value.ACCESSORID
                Else
                    ' Because EDITUSERID is nullable, clearing the editor leaves the key empty
                    ' rather than storing a Guid.
                    Me._EDITUSERID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("EDITUSER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_HISTORY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY_HISTORY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_HISTORY() As EntitySet(Of TBL_OPPORTUNITY_HISTORY)
        Get
            Return Me._TBL_OPPORTUNITY_HISTORY
        End Get
        Set
            Me._TBL_OPPORTUNITY_HISTORY.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Same steps as TBL_ACCESSOR, keyed by MANAGEUSERID and tied to the accessor's
    ''' OPPORTUNITY_MANAGEUSERID_FK collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_MANAGEUSERID_FK", Storage:="_MANAGEUSER", ThisKey:="MANAGEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
    Public Property MANAGEUSER() As TBL_ACCESSOR
        Get
            Return Me._MANAGEUSER.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._MANAGEUSER.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._MANAGEUSER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._MANAGEUSER.Entity = Nothing
                    previousValue.OPPORTUNITY_MANAGEUSERID_FK.Remove(Me)
                End If
                Me._MANAGEUSER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OPPORTUNITY_MANAGEUSERID_FK.Add(Me)
                    Me._MANAGEUSERID = value.ACCESSORID
                Else
                    ' MANAGEUSERID is not nullable, so clearing the manager stores the Guid type's
                    ' default in the key field.
                    Me._MANAGEUSERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("MANAGEUSER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_NOTE_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY_NOTE", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_NOTE() As EntitySet(Of TBL_OPPORTUNITY_NOTE)
        Get
            Return Me._TBL_OPPORTUNITY_NOTE
        End Get
        Set
            Me._TBL_OPPORTUNITY_NOTE.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_PRODUCTSERVICE_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY_PRODUCTSERVICE", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_PRODUCTSERVICE() As EntitySet(Of TBL_OPPORTUNITY_PRODUCTSERVICE)
        Get
            Return Me._TBL_OPPORTUNITY_PRODUCTSERVICE
        End Get
        Set
            Me._TBL_OPPORTUNITY_PRODUCTSERVICE.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps STAGEID and the stage's TBL_OPPORTUNITY collection in step; moving an opportunity to a
    ''' new stage removes it from the old stage's collection before adding it to the new one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_STAGEID_FK", Storage:="_TBL_STAGE", ThisKey:="STAGEID", OtherKey:="STAGEID", IsForeignKey:=true)>  _
    Public Property TBL_STAGE() As TBL_STAGE
        Get
            Return Me._TBL_STAGE.Entity
        End Get
        Set
            Dim previousValue As TBL_STAGE = Me._TBL_STAGE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_STAGE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_STAGE.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY.Remove(Me)
                End If
                Me._TBL_STAGE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY.Add(Me)
                    ' Copies the stage's own key so STAGEID matches the assigned object without
                    ' going through the STAGEID setter and its exception.
                    Me._STAGEID = value.STAGEID
                Else
                    Me._STAGEID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_STAGE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_OPPORTUNITYID_FK", Storage:="_TBL_PHONE", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_PHONE() As EntitySet(Of TBL_PHONE)
        Get
            Return Me._TBL_PHONE
        End Get
        Set
            Me._TBL_PHONE.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners are usually a DataContext's change tracker and any bound UI; the setters above
    ''' raise both events in a fixed order.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called before every field write and before every child attach or detach, so a tracker can
    ''' record original values while they are still in place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing field Visual Basic creates for the event; the check
        ' skips the raise when nothing is subscribed.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike SendPropertyChanging, this allocates new arguments for each call so listeners can see
    ''' which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs when a TBL_ADDRESS is added to this row's set; it raises PropertyChanging on this row,
    ''' then points the child back at it so both sides agree.
    ''' </summary>
    Private Sub attach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a TBL_ADDRESS is removed from the set; clearing the child's reference keeps it
    ''' from still pointing at this row.
    ''' </summary>
    Private Sub detach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for company links.
    ''' </summary>
    Private Sub attach_TBL_COMPANY_OPPORTUNITY(ByVal entity As TBL_COMPANY_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_COMPANY_OPPORTUNITY(ByVal entity As TBL_COMPANY_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for contact links.
    ''' </summary>
    Private Sub attach_TBL_CONTACT_OPPORTUNITY(ByVal entity As TBL_CONTACT_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_CONTACT_OPPORTUNITY(ByVal entity As TBL_CONTACT_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for email rows.
    ''' </summary>
    Private Sub attach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for group links.
    ''' </summary>
    Private Sub attach_TBL_GROUP_OPPORTUNITY(ByVal entity As TBL_GROUP_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_GROUP_OPPORTUNITY(ByVal entity As TBL_GROUP_OPPORTUNITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for ACL rows.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_ACL(ByVal entity As TBL_OPPORTUNITY_ACL)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_OPPORTUNITY_ACL(ByVal entity As TBL_OPPORTUNITY_ACL)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for activity rows.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_ACTIVITY(ByVal entity As TBL_OPPORTUNITY_ACTIVITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_OPPORTUNITY_ACTIVITY(ByVal entity As TBL_OPPORTUNITY_ACTIVITY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for history rows.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_HISTORY(ByVal entity As TBL_OPPORTUNITY_HISTORY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_OPPORTUNITY_HISTORY(ByVal entity As TBL_OPPORTUNITY_HISTORY)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for note rows.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_NOTE(ByVal entity As TBL_OPPORTUNITY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_OPPORTUNITY_NOTE(ByVal entity As TBL_OPPORTUNITY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for product or service rows.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_PRODUCTSERVICE(ByVal entity As TBL_OPPORTUNITY_PRODUCTSERVICE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    Private Sub detach_TBL_OPPORTUNITY_PRODUCTSERVICE(ByVal entity As TBL_OPPORTUNITY_PRODUCTSERVICE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_TBL_ADDRESS for phone rows; the constructor passes this callback and
    ''' the next one to the TBL_PHONE set.
    ''' </summary>
    Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Me
    End Sub
    
    ''' <summary>
    ''' Leaves the child with no opportunity reference; whether it is later deleted or moved depends
    ''' on what the caller does with it before submitting.
    ''' </summary>
    Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging
        entity.TBL_OPPORTUNITY = Nothing
    End Sub
End Class
