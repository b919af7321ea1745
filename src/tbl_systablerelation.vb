' Maps each row of dbo.TBL_SYSTABLERELATION to an object that LINQ to SQL can load, track and
' write back, with one property per column. Every setter runs the same sequence: it skips an
' unchanged value, calls the column's Changing hook, raises PropertyChanging, stores the field,
' raises PropertyChanged with the column name, then calls the Changed hook. Events are raised only
' through the two Send methods. Each hook is declared here with an empty body, so calling it does
' nothing unless an implementation is supplied elsewhere.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSTABLERELATION")>  _
Public Class TBL_SYSTABLERELATION
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise on every
    ''' instance, so no change allocates new arguments, and a handler cannot tell from them which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
    ''' <summary>
    ''' CHILDTABLE and CHILDCOLUMN are the two columns whose Column attributes set IsPrimaryKey, so
    ''' together they form the row's key.
    ''' </summary>
    Private _CHILDTABLE As String
	
	Private _CHILDCOLUMN As String
	
	Private _JOINTYPE As String
	
	Private _PARENTTABLE As String
	
	Private _PARENTCOLUMN As String
	
	Private _PARENTKEYTYPE As String
	
	Private _CHILDRULE As String
	
	Private _PARENTRULE As String
	
	Private _RELATIONID As System.Guid
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
	Partial Private Sub OnCHILDTABLEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCHILDTABLEChanged()
    End Sub
    Partial Private Sub OnCHILDCOLUMNChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCHILDCOLUMNChanged()
    End Sub
    Partial Private Sub OnJOINTYPEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnJOINTYPEChanged()
    End Sub
    Partial Private Sub OnPARENTTABLEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPARENTTABLEChanged()
    End Sub
    Partial Private Sub OnPARENTCOLUMNChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPARENTCOLUMNChanged()
    End Sub
    Partial Private Sub OnPARENTKEYTYPEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPARENTKEYTYPEChanged()
    End Sub
    Partial Private Sub OnCHILDRULEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCHILDRULEChanged()
    End Sub
    Partial Private Sub OnPARENTRULEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPARENTRULEChanged()
    End Sub
    Partial Private Sub OnRELATIONIDChanging(ByVal value As System.Guid)
    End Sub
    Partial Private Sub OnRELATIONIDChanged()
    End Sub
	#End Region
	
	''' <summary>
	''' OnCreated runs after the base constructor; until setters run, the string fields are Nothing
	''' and RELATIONID holds the default Guid.
	''' </summary>
	Public Sub New()
		MyBase.New
        OnCreated
	End Sub
	
	''' <summary>
	''' DbType and CanBeNull describe non-null text of up to 32 characters, but the setter checks
	''' neither length nor null, so nothing here stops such values before they reach the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHILDTABLE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property CHILDTABLE() As String
		Get
			Return Me._CHILDTABLE
		End Get
		Set
			' String.Equals is ordinal and case-sensitive, so changing "Orders" to "orders" counts
			' as a change and raises both events, while assigning Nothing over Nothing raises
			' none.
			If (String.Equals(Me._CHILDTABLE, value) = false) Then
				Me.OnCHILDTABLEChanging(value)
				' PropertyChanging is raised before the field is overwritten so a listener, such
				' as a DataContext tracking this row, can still read the old value; moving it
				' after the assignment would lose that value.
				Me.SendPropertyChanging
				Me._CHILDTABLE = value
				Me.SendPropertyChanged("CHILDTABLE")
				Me.OnCHILDTABLEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHILDCOLUMN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property CHILDCOLUMN() As String
		Get
			Return Me._CHILDCOLUMN
		End Get
		Set
			If (String.Equals(Me._CHILDCOLUMN, value) = false) Then
				Me.OnCHILDCOLUMNChanging(value)
				Me.SendPropertyChanging
				Me._CHILDCOLUMN = value
				Me.SendPropertyChanged("CHILDCOLUMN")
				Me.OnCHILDCOLUMNChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' JOINTYPE, CHILDRULE and PARENTRULE are mapped as VarChar(16), not NVarChar, so they are
	''' stored as non-Unicode text.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JOINTYPE", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property JOINTYPE() As String
		Get
			Return Me._JOINTYPE
		End Get
		Set
			If (String.Equals(Me._JOINTYPE, value) = false) Then
				Me.OnJOINTYPEChanging(value)
				Me.SendPropertyChanging
				Me._JOINTYPE = value
				Me.SendPropertyChanged("JOINTYPE")
				Me.OnJOINTYPEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTTABLE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property PARENTTABLE() As String
		Get
			Return Me._PARENTTABLE
		End Get
		Set
			If (String.Equals(Me._PARENTTABLE, value) = false) Then
				Me.OnPARENTTABLEChanging(value)
				Me.SendPropertyChanging
				Me._PARENTTABLE = value
				Me.SendPropertyChanged("PARENTTABLE")
				Me.OnPARENTTABLEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTCOLUMN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property PARENTCOLUMN() As String
		Get
			Return Me._PARENTCOLUMN
		End Get
		Set
			If (String.Equals(Me._PARENTCOLUMN, value) = false) Then
				Me.OnPARENTCOLUMNChanging(value)
				Me.SendPropertyChanging
				Me._PARENTCOLUMN = value
				Me.SendPropertyChanged("PARENTCOLUMN")
				Me.OnPARENTCOLUMNChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' Char(2) is fixed-width, so a one-character value can come back from the database padded with
	''' a space, and the ordinal check in this setter would then treat "A" and "A " as different.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTKEYTYPE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
	Public Property PARENTKEYTYPE() As String
		Get
			Return Me._PARENTKEYTYPE
		End Get
		Set
			If (String.Equals(Me._PARENTKEYTYPE, value) = false) Then
				Me.OnPARENTKEYTYPEChanging(value)
				Me.SendPropertyChanging
				Me._PARENTKEYTYPE = value
				Me.SendPropertyChanged("PARENTKEYTYPE")
				Me.OnPARENTKEYTYPEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHILDRULE", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property CHILDRULE() As String
		Get
			Return Me._CHILDRULE
		End Get
		Set
			If (String.Equals(Me._CHILDRULE, value) = false) Then
				Me.OnCHILDRULEChanging(value)
				Me.SendPropertyChanging
				Me._CHILDRULE = value
				Me.SendPropertyChanged("CHILDRULE")
				Me.OnCHILDRULEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTRULE", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property PARENTRULE() As String
		Get
			Return Me._PARENTRULE
		End Get
		Set
			If (String.Equals(Me._PARENTRULE, value) = false) Then
				Me.OnPARENTRULEChanging(value)
				Me.SendPropertyChanging
				Me._PARENTRULE = value
				Me.SendPropertyChanged("PARENTRULE")
				Me.OnPARENTRULEChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' RELATIONID has no IsPrimaryKey flag, so the mapping does not use it to identify the row even
	''' though it is a unique identifier.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RELATIONID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property RELATIONID() As System.Guid
		Get
			Return Me._RELATIONID
		End Get
		Set
			' Guids are compared by value, so assigning an equal Guid raises no events.
			If ((Me._RELATIONID = value)  _
						= false) Then
				Me.OnRELATIONIDChanging(value)
				Me.SendPropertyChanging
				Me._RELATIONID = value
				Me.SendPropertyChanged("RELATIONID")
				Me.OnRELATIONIDChanged
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
	End Sub
	
	''' <summary>
	''' Unlike the changing event, this one carries the column name, and its argument object is
	''' created only when a handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
	End Sub
End Class
