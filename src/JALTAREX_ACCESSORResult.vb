''' <summary>
''' Holds one row of eight nullable columns: an identifying GUID, creation and edit timestamps each
''' beside a user GUID, a name, and two one-byte codes. LINQ to SQL fills the private fields named
''' as Storage in each ColumnAttribute, bypassing the setters, and leaves a field Nothing where its
''' column is NULL. Each setter writes only when the new value differs from the stored one and
''' raises no event either way. Callers therefore see nothing beyond the assignment itself.
''' </summary>
Public Class JALTAREX_ACCESSORResult
    
    Private _ACCESSORACCESSORID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORCreateDate As System.Nullable(Of Date)
    
    Private _ACCESSORCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _ACCESSOREditDate As System.Nullable(Of Date)
    
    Private _ACCESSOREDITUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' The column type is NVarChar(128), but the setter does not check length, so a longer string
    ''' is held here without complaint.
    ''' </summary>
    Private _ACCESSORName As String
    
    ''' <summary>
    ''' TinyInt maps to Byte, so this and the Typenum field hold 0 to 255 or Nothing. The class
    ''' gives no meaning to particular values.
    ''' </summary>
    Private _ACCESSORStatusnum As System.Nullable(Of Byte)
    
    Private _ACCESSORTypenum As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACCESSORID", Storage:="_ACCESSORACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORACCESSORID
        End Get
        Set
            If (Me._ACCESSORACCESSORID.Equals(value) = false) Then
                Me._ACCESSORACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Create Date", Storage:="_ACCESSORCreateDate", DbType:="DateTime")>  _
    Public Property ACCESSORCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACCESSORCreateDate
        End Get
        Set
            ' DateTime equality compares ticks only, so 10:00 Local and 10:00 Utc with equal ticks
            ' count as unchanged, and the Kind already stored is kept.
            If (Me._ACCESSORCreateDate.Equals(value) = false) Then
                Me._ACCESSORCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR CREATEUSERID", Storage:="_ACCESSORCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORCREATEUSERID
        End Get
        Set
            If (Me._ACCESSORCREATEUSERID.Equals(value) = false) Then
                Me._ACCESSORCREATEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The edit date and the EDITUSERID beside it are separate columns. Neither setter updates the
    ''' other, so keeping them in step is up to the caller, and the same holds for the create pair.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Edit Date", Storage:="_ACCESSOREditDate", DbType:="DateTime")>  _
    Public Property ACCESSOREditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACCESSOREditDate
        End Get
        Set
            If (Me._ACCESSOREditDate.Equals(value) = false) Then
                Me._ACCESSOREditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR EDITUSERID", Storage:="_ACCESSOREDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOREDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSOREDITUSERID
        End Get
        Set
            If (Me._ACCESSOREDITUSERID.Equals(value) = false) Then
                Me._ACCESSOREDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Name", Storage:="_ACCESSORName", DbType:="NVarChar(128)")>  _
    Public Property ACCESSORName() As String
        Get
            Return Me._ACCESSORName
        End Get
        Set
            ' Shared String.Equals accepts Nothing on either side without throwing and compares
            ' ordinally with case. Replacing "abc" with "ABC" therefore counts as a change and is
            ' stored.
            If (String.Equals(Me._ACCESSORName, value) = false) Then
                Me._ACCESSORName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Statusnum", Storage:="_ACCESSORStatusnum", DbType:="TinyInt")>  _
    Public Property ACCESSORStatusnum() As System.Nullable(Of Byte)
        Get
            Return Me._ACCESSORStatusnum
        End Get
        Set
            If (Me._ACCESSORStatusnum.Equals(value) = false) Then
                Me._ACCESSORStatusnum = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Typenum", Storage:="_ACCESSORTypenum", DbType:="TinyInt")>  _
    Public Property ACCESSORTypenum() As System.Nullable(Of Byte)
        Get
            Return Me._ACCESSORTypenum
        End Get
        Set
            If (Me._ACCESSORTypenum.Equals(value) = false) Then
                Me._ACCESSORTypenum = value
            End If
        End Set
    End Property
End Class
