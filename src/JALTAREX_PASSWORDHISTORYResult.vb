' Stores one result row of three nullable columns, a timestamp and two GUIDs, which LINQ to SQL
' maps by the exact ColumnAttribute names. Nothing in the class validates the values or relates
' them to each other.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PASSWORDHISTORYResult

    Private _PASSWORDHISTORYCreateDate As Nullable(Of System.DateTime)

    Private _PASSWORDHISTORYCREATEUSERID As Nullable(Of System.Guid)

    Private _PASSWORDHISTORYPASSWORDHISTORYID As Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' DbType DateTime maps to System.DateTime, Nothing stands for a NULL column, and this class
    ''' applies no conversion to the value it holds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PASSWORD HISTORY Create Date", Storage:="_PASSWORDHISTORYCreateDate", DbType:="DateTime")>
    Public Property PASSWORDHISTORYCreateDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PASSWORDHISTORYCreateDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            ' Two Nothing dates compare equal, so clearing an already empty date does nothing, and
            ' two dates that differ by a single tick compare unequal, so the new one is stored.
            If (Me._PASSWORDHISTORYCreateDate.Equals(value) = False) Then
                Me._PASSWORDHISTORYCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PASSWORD HISTORY CREATEUSERID", Storage:="_PASSWORDHISTORYCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PASSWORDHISTORYCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PASSWORDHISTORYCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PASSWORDHISTORYCREATEUSERID.Equals(value) = False) Then
                Me._PASSWORDHISTORYCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Name is written with no space inside PASSWORDHISTORY, unlike the other two columns
    ''' here, and it is matched exactly as written, so the result column must carry this spelling.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PASSWORDHISTORY PASSWORDHISTORYID", Storage:="_PASSWORDHISTORYPASSWORDHISTORYID", DbType:="UniqueIdentifier")>
    Public Property PASSWORDHISTORYPASSWORDHISTORYID() As Nullable(Of System.Guid)
        Get
            Return Me._PASSWORDHISTORYPASSWORDHISTORYID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PASSWORDHISTORYPASSWORDHISTORYID.Equals(value) = False) Then
                Me._PASSWORDHISTORYPASSWORDHISTORYID = value
            End If
        End Set
    End Property

End Class
