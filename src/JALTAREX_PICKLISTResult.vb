' Holds one result row of twelve nullable columns: two timestamps, three GUIDs, two strings, three
' flags and two small integers. LINQ to SQL creates the object through the parameterless
' constructor and, for every property, writes the field named in Storage under the exact column
' Name given. Code that later assigns a property goes through a setter that stores the value only
' when it differs from the one held.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PICKLISTResult

    Private _PICKLISTCREATEDATE As Nullable(Of System.DateTime)

    Private _PICKLISTCREATEUSERID As Nullable(Of System.Guid)

    ''' <summary>
    ''' Byte covers 0 to 255, the same range as SQL TinyInt, so every non-NULL column value fits.
    ''' </summary>
    Private _PICKLISTDATATYPEID As Nullable(Of Byte)

    Private _PICKLISTDESCRIPTION As String

    Private _PICKLISTEDITUSERID As Nullable(Of System.Guid)

    ''' <summary>
    ''' Each of the three Boolean flags can also be Nothing, which is distinct from False.
    ''' </summary>
    Private _PICKLISTISADDTOLIST As Nullable(Of Boolean)

    Private _PICKLISTISAUTOINSERT As Nullable(Of Boolean)

    Private _PICKLISTISUSERCREATED As Nullable(Of Boolean)

    Private _PICKLISTMODIFYDATE As Nullable(Of System.DateTime)

    Private _PICKLISTNAME As String

    Private _PICKLISTPICKLISTID As Nullable(Of System.Guid)

    Private _PICKLISTTYPENUM As Nullable(Of Byte)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage points LINQ to SQL at _PICKLISTCREATEDATE, so filling the row bypasses this
    ''' property's setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST CREATEDATE", Storage:="_PICKLISTCREATEDATE", DbType:="DateTime")>
    Public Property PICKLISTCREATEDATE() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTCREATEDATE
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            ' Two Nothing dates are equal and skipped, and any real date replaces Nothing.
            If (Me._PICKLISTCREATEDATE.Equals(value) = False) Then
                Me._PICKLISTCREATEDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST CREATEUSERID", Storage:="_PICKLISTCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTCREATEUSERID.Equals(value) = False) Then
                Me._PICKLISTCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, and the class stores the number as given without giving meaning to any
    ''' particular value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST DATATYPEID", Storage:="_PICKLISTDATATYPEID", DbType:="TinyInt")>
    Public Property PICKLISTDATATYPEID() As Nullable(Of Byte)
        Get
            Return Me._PICKLISTDATATYPEID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' Nullable Equals compares the boxed incoming Byte, so assigning 3 over 3 is skipped,
            ' 4 over 3 is stored, and Nothing over 3 clears the field.
            If (Me._PICKLISTDATATYPEID.Equals(value) = False) Then
                Me._PICKLISTDATATYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) describes the column only, so a string of any length assigned in code is kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST DESCRIPTION", Storage:="_PICKLISTDESCRIPTION", DbType:="NVarChar(128)")>
    Public Property PICKLISTDESCRIPTION() As String
        Get
            Return Me._PICKLISTDESCRIPTION
        End Get
        Set(ByVal value As String)
            ' Nothing and the empty string differ under String.Equals, so assigning "" to an unset
            ' description stores "".
            If (String.Equals(Me._PICKLISTDESCRIPTION, value) = False) Then
                Me._PICKLISTDESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST EDITUSERID", Storage:="_PICKLISTEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTEDITUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTEDITUSERID.Equals(value) = False) Then
                Me._PICKLISTEDITUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISADDTOLIST", Storage:="_PICKLISTISADDTOLIST", DbType:="Bit")>
    Public Property PICKLISTISADDTOLIST() As Nullable(Of Boolean)
        Get
            Return Me._PICKLISTISADDTOLIST
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' A field holding True is replaced by False or Nothing, while assigning True again is
            ' skipped.
            If (Me._PICKLISTISADDTOLIST.Equals(value) = False) Then
                Me._PICKLISTISADDTOLIST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISAUTOINSERT", Storage:="_PICKLISTISAUTOINSERT", DbType:="Bit")>
    Public Property PICKLISTISAUTOINSERT() As Nullable(Of Boolean)
        Get
            Return Me._PICKLISTISAUTOINSERT
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._PICKLISTISAUTOINSERT.Equals(value) = False) Then
                Me._PICKLISTISAUTOINSERT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISUSERCREATED", Storage:="_PICKLISTISUSERCREATED", DbType:="Bit")>
    Public Property PICKLISTISUSERCREATED() As Nullable(Of Boolean)
        Get
            Return Me._PICKLISTISUSERCREATED
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._PICKLISTISUSERCREATED.Equals(value) = False) Then
                Me._PICKLISTISUSERCREATED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MODIFYDATE is kept apart from CREATEDATE, with no check that it comes later.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST MODIFYDATE", Storage:="_PICKLISTMODIFYDATE", DbType:="DateTime")>
    Public Property PICKLISTMODIFYDATE() As Nullable(Of System.DateTime)
        Get
            Return Me._PICKLISTMODIFYDATE
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PICKLISTMODIFYDATE.Equals(value) = False) Then
                Me._PICKLISTMODIFYDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name column is declared narrower than the description, 64 against 128, though the setter
    ''' applies neither limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST NAME", Storage:="_PICKLISTNAME", DbType:="NVarChar(64)")>
    Public Property PICKLISTNAME() As String
        Get
            Return Me._PICKLISTNAME
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and case-sensitive, so "Status" over "status" counts as a
            ' change and is stored.
            If (String.Equals(Me._PICKLISTNAME, value) = False) Then
                Me._PICKLISTNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Guid.Empty is a stored value distinct from Nothing, so assigning it to an unset field stores
    ''' it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST PICKLISTID", Storage:="_PICKLISTPICKLISTID", DbType:="UniqueIdentifier")>
    Public Property PICKLISTPICKLISTID() As Nullable(Of System.Guid)
        Get
            Return Me._PICKLISTPICKLISTID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PICKLISTPICKLISTID.Equals(value) = False) Then
                Me._PICKLISTPICKLISTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TYPENUM and DATATYPEID are separate TinyInt columns, and neither property reads the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST TYPENUM", Storage:="_PICKLISTTYPENUM", DbType:="TinyInt")>
    Public Property PICKLISTTYPENUM() As Nullable(Of Byte)
        Get
            Return Me._PICKLISTTYPENUM
        End Get
        Set(ByVal value As Nullable(Of Byte))
            If (Me._PICKLISTTYPENUM.Equals(value) = False) Then
                Me._PICKLISTTYPENUM = value
            End If
        End Set
    End Property

End Class
