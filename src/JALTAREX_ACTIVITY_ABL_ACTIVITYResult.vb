' Carries one row of a query result pairing two Guid identifiers with the creation date of their
' link, each able to hold Nothing. LINQ to SQL fills the private fields named as Storage when
' reading rows, and the setters assign only when the value changes.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_ACTIVITY_ABL_ACTIVITYResult
    
    Private _ACTIVITYABLACTIVITYABL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYABLACTIVITYACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ABLACTIVITYLINKCreateDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create each row object before filling its
    ''' Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY ABL ACTIVITY ABL_ACTIVITYID", Storage:="_ACTIVITYABLACTIVITYABL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYABLACTIVITYABL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYABLACTIVITYABL_ACTIVITYID
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal, so clearing an already empty
            ' identifier does not write.
            If (Me._ACTIVITYABLACTIVITYABL_ACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYABLACTIVITYABL_ACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY ABL ACTIVITY ACTIVITYID", Storage:="_ACTIVITYABLACTIVITYACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYABLACTIVITYACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYABLACTIVITYACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYABLACTIVITYACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYABLACTIVITYACTIVITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the two identifier columns, this Name starts with "ABL ACTIVITY LINK", so the
    ''' property prefix differs; Name must match the result column exactly for the field to be
    ''' filled.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL ACTIVITY LINK Create Date", Storage:="_ABLACTIVITYLINKCreateDate", DbType:="DateTime")>  _
    Public Property ABLACTIVITYLINKCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ABLACTIVITYLINKCreateDate
        End Get
        Set
            If (Me._ABLACTIVITYLINKCreateDate.Equals(value) = false) Then
                Me._ABLACTIVITYLINKCreateDate = value
            End If
        End Set
    End Property

End Class
