' Stores one result row of nine nullable columns: two timestamps, four GUIDs, two strings and one
' flag. LINQ to SQL matches each property to a column by its ColumnAttribute Name and writes the
' Storage field directly. When code assigns a property, the setter only guards against rewriting
' an equal value.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PICKLISTITEMResult

    Private _PICKLISTITEMSCREATEDATE As Nullable(Of System.DateTime)

    Private _PICKLISTITEMSCREATEUSERID As Nullable(Of System.Guid)

    Private _PICKLISTITEMSDESCRIPTION As String

    Private _PICKLISTITEMSEDITUSERID As Nullable(Of System.Guid)

    ''' <summary>
    ''' A nullable Boolean keeps three states: True, False, and Nothing for a NULL Bit column.
    ''' </summary>
    Private _PICKLISTITEMSIsCustom As Nullable(Of Boolean)

    Private _PICKLISTITEMPICKLISTITEMID As Nullable(Of System.Guid)

    Private _PICKLISTITEMSMODIFYDATE As Nullable(Of System.DateTime)

    Private _PICKLISTITEMSNAME As String

    Private _PICKLISTITEMPICKLISTID As Nullable(Of System.Guid)

    ''' <summary>
    ''' All nine fields start as Nothing, and the parameterless constructor lets LINQ to SQL create
    ''' the object before filling them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS CREATEDATE", Storage:="_PICKLISTITEMSCREATEDATE", DbType:="DateTime")>
    Public Property PICKLISTITEMSCREATEDATE() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTITEMSCREATEDATE
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PICKLISTITEMSCREATEDATE.Equals(value) = False) Then
                Me._PICKLISTITEMSCREATEDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS CREATEUSERID", Storage:="_PICKLISTITEMSCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTITEMSCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTITEMSCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTITEMSCREATEUSERID.Equals(value) = False) Then
                Me._PICKLISTITEMSCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) describes the source column, and the setter neither checks nor cuts the
    ''' length, so a longer string assigned in code is kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS DESCRIPTION", Storage:="_PICKLISTITEMSDESCRIPTION", DbType:="NVarChar(128)")>
    Public Property PICKLISTITEMSDESCRIPTION() As String
        Get
            Return Me._PICKLISTITEMSDESCRIPTION
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and case-sensitively, so "Red" over "red" is
            ' stored, while Nothing over Nothing is skipped.
            If (String.Equals(Me._PICKLISTITEMSDESCRIPTION, value) = False) Then
                Me._PICKLISTITEMSDESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS EDITUSERID", Storage:="_PICKLISTITEMSEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTITEMSEDITUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTITEMSEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTITEMSEDITUSERID.Equals(value) = False) Then
                Me._PICKLISTITEMSEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Boolean, so a column value of 1 reads as True and 0 as False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS Is Custom", Storage:="_PICKLISTITEMSIsCustom", DbType:="Bit")>
    Public Property PICKLISTITEMSIsCustom() As Nullable(Of Boolean)
        Get
            Return Me._PICKLISTITEMSIsCustom
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Nothing and False are different here, so assigning False to an unset field stores
            ' False, and assigning Nothing over False clears it.
            If (Me._PICKLISTITEMSIsCustom.Equals(value) = False) Then
                Me._PICKLISTITEMSIsCustom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Name begins PICKLISTITEM, not PICKLIST ITEMS like most columns here, and LINQ to SQL
    ''' matches it exactly as written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLISTITEM PICKLISTITEMID", Storage:="_PICKLISTITEMPICKLISTITEMID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTITEMPICKLISTITEMID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTITEMPICKLISTITEMID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTITEMPICKLISTITEMID.Equals(value) = False) Then
                Me._PICKLISTITEMPICKLISTITEMID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MODIFYDATE is independent of CREATEDATE, and nothing here keeps one later than the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS MODIFYDATE", Storage:="_PICKLISTITEMSMODIFYDATE", DbType:="DateTime")>
    Public Property PICKLISTITEMSMODIFYDATE() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTITEMSMODIFYDATE
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PICKLISTITEMSMODIFYDATE.Equals(value) = False) Then
                Me._PICKLISTITEMSMODIFYDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is declared as NVarChar(442), wider than the 128 of the description, and the
    ''' setter enforces neither limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS NAME", Storage:="_PICKLISTITEMSNAME", DbType:="NVarChar(442)")>
    Public Property PICKLISTITEMSNAME() As String
        Get
            Return Me._PICKLISTITEMSNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PICKLISTITEMSNAME, value) = False) Then
                Me._PICKLISTITEMSNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property holds the GUID from the PICKLISTITEM PICKLISTID column, which is also spelled
    ''' without the S, and a NULL value there leaves it Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLISTITEM PICKLISTID", Storage:="_PICKLISTITEMPICKLISTID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTITEMPICKLISTID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTITEMPICKLISTID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTITEMPICKLISTID.Equals(value) = False) Then
                Me._PICKLISTITEMPICKLISTID = value
            End If
        End Set
    End Property

End Class
