' Holds one query row with a nullable creation date and a nullable Guid identifier, each mapped to
' its spaced column name by ColumnAttribute. Getters return the field as stored. Setters skip the
' assignment when the incoming value equals the current one.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USERPASSWORD_RESETResult
    
    Private _USERPASSWORDRESETCreateDate As System.Nullable(Of System.DateTime)
    
    Private _USERPASSWORDRESETRESETID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USERPASSWORD RESET Create Date", Storage:="_USERPASSWORDRESETCreateDate", DbType:="DateTime")>  _
    Public Property USERPASSWORDRESETCreateDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me._USERPASSWORDRESETCreateDate
        End Get
        Set
            If (Me._USERPASSWORDRESETCreateDate.Equals(value) = false) Then
                Me._USERPASSWORDRESETCreateDate = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A UniqueIdentifier column maps to Nullable(Of Guid). A NULL reads as Nothing, which
    ''' Nullable.Equals treats as different from Guid.Empty, so assigning either over the other is
    ''' stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USERPASSWORD RESET RESETID", Storage:="_USERPASSWORDRESETRESETID", DbType:="UniqueIdentifier")>  _
    Public Property USERPASSWORDRESETRESETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERPASSWORDRESETRESETID
        End Get
        Set
            If (Me._USERPASSWORDRESETRESETID.Equals(value) = false) Then
                Me._USERPASSWORDRESETRESETID = value
            End If
        End Set
    End Property
End Class
