' Maps a LINQ to SQL result row holding two nullable identifiers, a contact and an accessor, so
' NULL columns arrive as Nothing. The Column attributes name the private fields as Storage, and
' the setters assign only when the value changes.
Imports System.Data.Linq.Mapping

Public Class FNR_CONTACT_ACLResult

    Private _CONTACTID As System.Nullable(Of System.Guid)

    Private _ACCESSORID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' This public parameterless constructor does what the default one would, letting the runtime
    ''' create an instance before filling its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property


    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If (Me._ACCESSORID.Equals(value) = False) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
End Class
