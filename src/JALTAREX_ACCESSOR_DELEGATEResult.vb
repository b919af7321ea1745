''' <summary>
''' Holds one row of six nullable columns: an accessor GUID, a second GUID named as the one granted
''' to, and creation and edit timestamps each beside a user GUID. LINQ to SQL fills the private
''' Storage fields when rows are read, skipping the setters. The compare-before-store logic
''' therefore applies only to later assignments in code. No property checks or updates another.
''' </summary>
Public Class JALTAREX_ACCESSOR_DELEGATEResult
    
    Private _ACCESSORDELEGATEACCESSORID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORDELEGATECreateDate As System.Nullable(Of Date)
    
    Private _ACCESSORDELEGATECREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORDELEGATEEditDate As System.Nullable(Of Date)
    
    Private _ACCESSORDELEGATEEDITUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Stored independently of ACCESSORID. The class does not reject a row where both GUIDs are
    ''' equal or where either is Nothing.
    ''' </summary>
    Private _ACCESSORDELEGATEGRANTTOACCESSORID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create the object before it fills the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE ACCESSORID", Storage:="_ACCESSORDELEGATEACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORDELEGATEACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORDELEGATEACCESSORID
        End Get
        Set
            If (Me._ACCESSORDELEGATEACCESSORID.Equals(value) = false) Then
                Me._ACCESSORDELEGATEACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE Create Date", Storage:="_ACCESSORDELEGATECreateDate", DbType:="DateTime")>  _
    Public Property ACCESSORDELEGATECreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACCESSORDELEGATECreateDate
        End Get
        Set
            ' Equality compares ticks, not Kind, so a Local and a Utc DateTime with the same ticks
            ' are treated as unchanged.
            If (Me._ACCESSORDELEGATECreateDate.Equals(value) = false) Then
                Me._ACCESSORDELEGATECreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE CREATEUSERID", Storage:="_ACCESSORDELEGATECREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORDELEGATECREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORDELEGATECREATEUSERID
        End Get
        Set
            If (Me._ACCESSORDELEGATECREATEUSERID.Equals(value) = false) Then
                Me._ACCESSORDELEGATECREATEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The edit date and EDITUSERID are set separately. Assigning one leaves the other as it was,
    ''' and neither is stamped automatically.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE Edit Date", Storage:="_ACCESSORDELEGATEEditDate", DbType:="DateTime")>  _
    Public Property ACCESSORDELEGATEEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACCESSORDELEGATEEditDate
        End Get
        Set
            If (Me._ACCESSORDELEGATEEditDate.Equals(value) = false) Then
                Me._ACCESSORDELEGATEEditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE EDITUSERID", Storage:="_ACCESSORDELEGATEEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORDELEGATEEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORDELEGATEEDITUSERID
        End Get
        Set
            ' If the field is Nothing and a GUID is assigned, Equals returns False and the GUID is
            ' stored. Assigning Nothing back clears it the same way.
            If (Me._ACCESSORDELEGATEEDITUSERID.Equals(value) = false) Then
                Me._ACCESSORDELEGATEEDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR DELEGATE GRANTTOACCESSORID", Storage:="_ACCESSORDELEGATEGRANTTOACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORDELEGATEGRANTTOACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORDELEGATEGRANTTOACCESSORID
        End Get
        Set
            If (Me._ACCESSORDELEGATEGRANTTOACCESSORID.Equals(value) = false) Then
                Me._ACCESSORDELEGATEGRANTTOACCESSORID = value
            End If
        End Set
    End Property
End Class
