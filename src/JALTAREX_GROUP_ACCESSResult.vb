' Pairs a nullable group Guid with an access-level string from a LINQ to SQL result; Storage lets
' LINQ to SQL fill both private fields directly, and each setter assigns only a changed value.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_ACCESSResult
    Private _GROUPACCESSAccessLevel As String
    Private _GROUPACCESSGroupid As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP ACCESS Access Level
    '''</summary>
    <Column(Name:="GROUP ACCESS Access Level", Storage:="_GROUPACCESSAccessLevel", DbType:="NVarChar(7)")> _
    Public Property GROUPACCESSAccessLevel() As String
        Get
            Return Me._GROUPACCESSAccessLevel
        End Get
        Set(ByVal value As String)
            ' The column is NVarChar(7), but the setter accepts any length and compares
            ' case-sensitively, so "x" over "X" is stored as a change.
            If (String.Equals(Me._GROUPACCESSAccessLevel, value) = False) Then
                Me._GROUPACCESSAccessLevel = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP ACCESS Groupid
    '''</summary>
    <Column(Name:="GROUP ACCESS Groupid", Storage:="_GROUPACCESSGroupid", DbType:="UniqueIdentifier")> _
    Public Property GROUPACCESSGroupid() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPACCESSGroupid
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPACCESSGroupid.Equals(value) = False) Then
                Me._GROUPACCESSGroupid = value
            End If
        End Set
    End Property
End Class
