' Maps rows of dbo.CTL_LOCALSTRING for LINQ to SQL, pairing a string key with its text and an
' optional Guid. STRINGKEY is the primary key, so the DataContext identifies and caches each row
' by that string. The setters follow the same pattern as the other notifying entities: compare,
' Changing hook, PropertyChanging, write, PropertyChanged with the name, Changed hook.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_LOCALSTRING")>  _
Partial Public Class CTL_LOCALSTRING
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	    
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _STRINGKEY As String
	
	Private _STRINGVALUE As String
	
	''' <summary>
	''' Not part of the key; Nothing is written as NULL.
	''' </summary>
	Private _LOCALSTRINGID As System.Nullable(Of Guid)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
    End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
	Partial Private Sub OnCreated()
    End Sub
	Partial Private Sub OnSTRINGKEYChanging(value As String)
    End Sub
	Partial Private Sub OnSTRINGKEYChanged()
    End Sub
	Partial Private Sub OnSTRINGVALUEChanging(value As String)
    End Sub
	Partial Private Sub OnSTRINGVALUEChanged()
    End Sub
	Partial Private Sub OnLOCALSTRINGIDChanging(value As System.Nullable(Of Guid))
    End Sub
	Partial Private Sub OnLOCALSTRINGIDChanged()
    End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		OnCreated
	End Sub
	
	''' <summary>
	''' LINQ to SQL does not allow the primary key of an entity attached to a DataContext to be
	''' changed, so giving a row a new key means deleting it and inserting a new one. The key column
	''' is non-Unicode VarChar(50), unlike the NVarChar value column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGKEY", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property STRINGKEY() As String
		Get
			Return Me._STRINGKEY
		End Get
		Set
			' The comparison is ordinal and case-sensitive, so "Title" to "TITLE" counts as a
			' change even though it may name the same row under the database's collation.
			If (String.Equals(Me._STRINGKEY, value) = false) Then
				Me.OnSTRINGKEYChanging(value)
				Me.SendPropertyChanging
				Me._STRINGKEY = value
				Me.SendPropertyChanged("STRINGKEY")
				Me.OnSTRINGKEYChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGVALUE", DbType:="NVarChar(3000) NOT NULL", CanBeNull:=false)>  _
	Public Property STRINGVALUE() As String
		Get
			Return Me._STRINGVALUE
		End Get
		Set
			If (String.Equals(Me._STRINGVALUE, value) = false) Then
				Me.OnSTRINGVALUEChanging(value)
				Me.SendPropertyChanging
				Me._STRINGVALUE = value
				Me.SendPropertyChanged("STRINGVALUE")
				Me.OnSTRINGVALUEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCALSTRINGID", DbType:="UniqueIdentifier")>  _
	Public Property LOCALSTRINGID() As System.Nullable(Of Guid)
		Get
			Return Me._LOCALSTRINGID
		End Get
		Set
			' Nullable Equals treats Nothing against Nothing as no change, while Nothing to a
			' Guid, or back, raises both events.
			If (Me._LOCALSTRINGID.Equals(value) = false) Then
				Me.OnLOCALSTRINGIDChanging(value)
				Me.SendPropertyChanging
				Me._LOCALSTRINGID = value
				Me.SendPropertyChanged("LOCALSTRINGID")
				Me.OnLOCALSTRINGIDChanged
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
