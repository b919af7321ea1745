Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_OPPORTUNITY_NOTE")>  _
Public Class TBL_OPPORTUNITY_NOTE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _NOTEID As System.Guid
	
	Private _TBL_NOTE As System.Data.Linq.EntityRef(Of TBL_NOTE)
	
	Private _TBL_OPPORTUNITY As System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_NOTE = New System.Data.Linq.EntityRef(Of TBL_NOTE)()
		Me._TBL_OPPORTUNITY = New System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property OPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property NOTEID() As System.Guid
		Get
			Return Me._NOTEID
		End Get
		Set
			If ((Me._NOTEID = value)  _
						= false) Then
				If Me._TBL_NOTE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._NOTEID = value
				Me.SendPropertyChanged("NOTEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_NOTE_NOTEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_NOTE() As TBL_NOTE
		Get
			Return Me._TBL_NOTE.Entity
		End Get
		Set
            Dim previousValue As TBL_NOTE = Me._TBL_NOTE.Entity
            If ((Object.Equals(previousValue, value) _
                        = false) _
                        OrElse (Me._TBL_NOTE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_NOTE.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY_NOTE.Remove(Me)
                End If
                Me._TBL_NOTE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY_NOTE.Add(Me)
                    Me._NOTEID = value.NOTEID
                Else
                    Me._NOTEID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_NOTE")
            End If
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_NOTE_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            If ((Object.Equals(previousValue, value) _
                        = false) _
                        OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY_NOTE.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY_NOTE.Add(Me)
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_OPPORTUNITY_PRODUCTSERVICE")>  _
Public Class TBL_OPPORTUNITY_PRODUCTSERVICE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _PRODUCTSERVICEID As System.Guid
	
	Private _TBL_OPPORTUNITY As System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY)
	
	Private _TBL_PRODUCTSERVICE As System.Data.Linq.EntityRef(Of TBL_PRODUCTSERVICE)
	
	Public Sub New()
		MyBase.New
		Me._TBL_OPPORTUNITY = New System.Data.Linq.EntityRef(Of TBL_OPPORTUNITY)()
		Me._TBL_PRODUCTSERVICE = New System.Data.Linq.EntityRef(Of TBL_PRODUCTSERVICE)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property OPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTSERVICEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PRODUCTSERVICEID() As System.Guid
		Get
			Return Me._PRODUCTSERVICEID
		End Get
		Set
			If ((Me._PRODUCTSERVICEID = value)  _
						= false) Then
				If Me._TBL_PRODUCTSERVICE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PRODUCTSERVICEID = value
				Me.SendPropertyChanged("PRODUCTSERVICEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_PRODUCTSERVICE_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            If ((Object.Equals(previousValue, value) _
                        = false) _
                        OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY_PRODUCTSERVICE.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY_PRODUCTSERVICE.Add(Me)
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_PRODUCTSERVICE_PRODUCTSERVICEID_FK", Storage:="_TBL_PRODUCTSERVICE", ThisKey:="PRODUCTSERVICEID", OtherKey:="PRODUCTSERVICEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_PRODUCTSERVICE() As TBL_PRODUCTSERVICE
		Get
			Return Me._TBL_PRODUCTSERVICE.Entity
		End Get
		Set
            Dim previousValue As TBL_PRODUCTSERVICE = Me._TBL_PRODUCTSERVICE.Entity
            If ((Object.Equals(previousValue, value) _
                        = false) _
                        OrElse (Me._TBL_PRODUCTSERVICE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_PRODUCTSERVICE.Entity = Nothing
                    previousValue.TBL_OPPORTUNITY_PRODUCTSERVICE = Nothing
                End If
                Me._TBL_PRODUCTSERVICE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_OPPORTUNITY_PRODUCTSERVICE = Me
                    Me._PRODUCTSERVICEID = value.PRODUCTSERVICEID
                Else
                    Me._PRODUCTSERVICEID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_PRODUCTSERVICE")
            End If
        End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PASSWORDHISTORY")>  _
Public Class TBL_PASSWORDHISTORY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _PASSWORDHISTORYID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _PASSWORD As String
	
	Private _CREATEDATE As System.DateTime
	
	Private _CREATEUSERID As System.Guid
	
	Private _TBL_USER As System.Data.Linq.EntityRef(Of TBL_USER)
	
	Public Sub New()
		MyBase.New
		Me._TBL_USER = New System.Data.Linq.EntityRef(Of TBL_USER)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PASSWORDHISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PASSWORDHISTORYID() As System.Guid
		Get
			Return Me._PASSWORDHISTORYID
		End Get
		Set
			If ((Me._PASSWORDHISTORYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PASSWORDHISTORYID = value
				Me.SendPropertyChanged("PASSWORDHISTORYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				If Me._TBL_USER.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PASSWORD", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property PASSWORD() As String
		Get
			Return Me._PASSWORD
		End Get
		Set
			If (String.Equals(Me._PASSWORD, value) = false) Then
				Me.SendPropertyChanging
				Me._PASSWORD = value
				Me.SendPropertyChanged("PASSWORD")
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PASSWORDHISTORY_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_USER() As TBL_USER
		Get
			Return Me._TBL_USER.Entity
		End Get
		Set
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If ((Object.Equals(previousValue, value) _
                        = false) _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_PASSWORDHISTORY.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PASSWORDHISTORY.Add(Me)
                    Me._USERID = value.USERID
                Else
                    Me._USERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
