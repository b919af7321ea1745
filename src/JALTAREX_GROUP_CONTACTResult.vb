' Links one contact Guid to one group Guid from a LINQ to SQL result, with the Column Storage
' names letting LINQ to SQL fill the private fields without running the setters.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_CONTACTResult
    Private _GROUPCONTACTCONTACTID As System.Nullable(Of System.Guid)
    Private _GROUPCONTACTGROUPID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP CONTACT CONTACTID
    '''</summary>
    <Column(Name:="GROUP CONTACT CONTACTID", Storage:="_GROUPCONTACTCONTACTID", DbType:="UniqueIdentifier")> _
    Public Property GROUPCONTACTCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPCONTACTCONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' The compare-then-assign order means setting the same contact id again leaves the
            ' field exactly as it was; the setter has no other effect.
            If (Me._GROUPCONTACTCONTACTID.Equals(value) = False) Then
                Me._GROUPCONTACTCONTACTID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP CONTACT GROUPID
    '''</summary>
    <Column(Name:="GROUP CONTACT GROUPID", Storage:="_GROUPCONTACTGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPCONTACTGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPCONTACTGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPCONTACTGROUPID.Equals(value) = False) Then
                Me._GROUPCONTACTGROUPID = value
            End If
        End Set
    End Property
End Class
