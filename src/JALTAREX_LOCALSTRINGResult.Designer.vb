Option Strict Off
Option Explicit On

Public Class JALTAREX_LOCALSTRINGResult
    
    Private _LOCALSTRINGLOCALSTRINGID As System.Nullable(Of System.Guid)
    
    Private _LOCALSTRINGSTRINGKEY As String
    
    Private _LOCALSTRINGSTRINGVALUE As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOCALSTRING LOCALSTRINGID", Storage:="_LOCALSTRINGLOCALSTRINGID", DbType:="UniqueIdentifier")>  _
    Public Property LOCALSTRINGLOCALSTRINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LOCALSTRINGLOCALSTRINGID
        End Get
        Set
            If (Me._LOCALSTRINGLOCALSTRINGID.Equals(value) = false) Then
                Me._LOCALSTRINGLOCALSTRINGID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOCALSTRING STRINGKEY", Storage:="_LOCALSTRINGSTRINGKEY", DbType:="VarChar(50)")>  _
    Public Property LOCALSTRINGSTRINGKEY() As String
        Get
            Return Me._LOCALSTRINGSTRINGKEY
        End Get
        Set
            If (String.Equals(Me._LOCALSTRINGSTRINGKEY, value) = false) Then
                Me._LOCALSTRINGSTRINGKEY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOCALSTRING STRINGVALUE", Storage:="_LOCALSTRINGSTRINGVALUE", DbType:="NVarChar(3000)")>  _
    Public Property LOCALSTRINGSTRINGVALUE() As String
        Get
            Return Me._LOCALSTRINGSTRINGVALUE
        End Get
        Set
            If (String.Equals(Me._LOCALSTRINGSTRINGVALUE, value) = false) Then
                Me._LOCALSTRINGSTRINGVALUE = value
            End If
        End Set
    End Property
End Class
