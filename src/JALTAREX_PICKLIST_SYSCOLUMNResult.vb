' Holds one result row of six nullable columns: a timestamp pair, the GUIDs beside them, and two
' further GUIDs under PICKLIST SYSCOLUMN names. Field and column names mix the prefixes PICKLIST
' SYSCOLUMN and PICKLIST SYSTABLECOLUMN. LINQ to SQL matches each property only by the Name in its
' ColumnAttribute, so each prefix must appear in the result set as written.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PICKLIST_SYSCOLUMNResult

    Private _PICKLISTSYSCOLUMNCOLUMNID As Nullable(Of System.Guid)

    Private _PICKLISTSYSTABLECOLUMNCreateDate As Nullable(Of System.DateTime)

    Private _PICKLISTSYSTABLECOLUMNCREATEUSERID As Nullable(Of System.Guid)

    Private _PICKLISTSYSTABLECOLUMNEditDate As Nullable(Of System.DateTime)

    Private _PICKLISTSYSTABLECOLUMNEDITUSERID As Nullable(Of System.Guid)

    Private _PICKLISTSYSCOLUMNPICKLISTID As Nullable(Of System.Guid)

    ''' <summary>
    ''' Every field starts as Nothing, and LINQ to SQL uses this constructor before writing the
    ''' columns found in the row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Guid, where Nothing stands for a NULL column and Guid.Empty is a
    ''' separate value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSCOLUMN COLUMNID", Storage:="_PICKLISTSYSCOLUMNCOLUMNID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTSYSCOLUMNCOLUMNID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTSYSCOLUMNCOLUMNID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' Equal GUIDs, or Nothing over Nothing, skip the write, while a different GUID or a
            ' change between Nothing and a value is stored.
            If (Me._PICKLISTSYSCOLUMNCOLUMNID.Equals(value) = False) Then
                Me._PICKLISTSYSCOLUMNCOLUMNID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage names _PICKLISTSYSTABLECOLUMNCreateDate, so LINQ to SQL fills it without calling
    ''' this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSTABLECOLUMN Create Date", Storage:="_PICKLISTSYSTABLECOLUMNCreateDate", DbType:="DateTime")>
    Public Property PICKLISTSYSTABLECOLUMNCreateDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTSYSTABLECOLUMNCreateDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            ' Assigning a date that differs by even one tick replaces the stored one.
            If (Me._PICKLISTSYSTABLECOLUMNCreateDate.Equals(value) = False) Then
                Me._PICKLISTSYSTABLECOLUMNCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSTABLECOLUMN CREATEUSERID", Storage:="_PICKLISTSYSTABLECOLUMNCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTSYSTABLECOLUMNCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTSYSTABLECOLUMNCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTSYSTABLECOLUMNCREATEUSERID.Equals(value) = False) Then
                Me._PICKLISTSYSTABLECOLUMNCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Edit Date is not checked against Create Date, and the two are stored independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSTABLECOLUMN Edit Date", Storage:="_PICKLISTSYSTABLECOLUMNEditDate", DbType:="DateTime")>
    Public Property PICKLISTSYSTABLECOLUMNEditDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTSYSTABLECOLUMNEditDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PICKLISTSYSTABLECOLUMNEditDate.Equals(value) = False) Then
                Me._PICKLISTSYSTABLECOLUMNEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSTABLECOLUMN EDITUSERID", Storage:="_PICKLISTSYSTABLECOLUMNEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTSYSTABLECOLUMNEDITUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTSYSTABLECOLUMNEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTSYSTABLECOLUMNEDITUSERID.Equals(value) = False) Then
                Me._PICKLISTSYSTABLECOLUMNEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Name uses the SYSCOLUMN prefix, matching the first column rather than the
    ''' SYSTABLECOLUMN ones above it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST SYSCOLUMN PICKLISTID", Storage:="_PICKLISTSYSCOLUMNPICKLISTID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTSYSCOLUMNPICKLISTID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTSYSCOLUMNPICKLISTID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' Assigning Nothing over a stored GUID clears it, while Nothing over Nothing is
            ' skipped.
            If (Me._PICKLISTSYSCOLUMNPICKLISTID.Equals(value) = False) Then
                Me._PICKLISTSYSCOLUMNPICKLISTID = value
            End If
        End Set
    End Property

End Class
