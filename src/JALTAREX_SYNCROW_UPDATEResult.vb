' Maps one row of the JALTAREX_SYNCROW_UPDATE result set onto five properties: three Guid row ids,
' an Integer and a Short. Each property is bound to its private field by a LINQ to SQL
' ColumnAttribute, and LINQ to SQL writes those fields directly. The setters assign only when the
' incoming value differs and do nothing else.
Imports System.Data.Linq.Mapping


''' <summary>
''' Typed row for JALTAREX_SYNCROW_UPDATE results. Every property type accepts Nothing, so any column may
''' come back empty.
''' </summary>
Public Class JALTAREX_SYNCROW_UPDATEResult


    Private _SYNCROWUPDATEROWID1 As System.Nullable(Of System.Guid)

    Private _SYNCROWUPDATEROWID2 As System.Nullable(Of System.Guid)

    Private _SYNCROWUPDATEROWID3 As System.Nullable(Of System.Guid)

    Private _SYNCROWUPDATESYNCROWID As System.Nullable(Of Integer)

    Private _SYNCROWUPDATETABLELUID As System.Nullable(Of Short)


    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create each row before it fills the
    ''' Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' This Name reads "SYNC ROWUPDATE ROWID1", while the SYNCROWID and TABLELUID columns below use
    ''' "SYNCROW UPDATE". Each Name must match its result column exactly, so changing the spelling
    ''' on only one side breaks that mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWUPDATEROWID1", DbType:="UniqueIdentifier", Name:="SYNC ROWUPDATE ROWID1")> _
    Public Property SYNCROWUPDATEROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWUPDATEROWID1
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Equal values, including two Nothing values, skip the assignment. Nothing against a
            ' filled Guid counts as different, so the new value is stored.
            If ((Me._SYNCROWUPDATEROWID1.Equals(value) = False)) Then
                Me._SYNCROWUPDATEROWID1 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWUPDATEROWID2", DbType:="UniqueIdentifier", Name:="SYNC ROWUPDATE ROWID2")> _
    Public Property SYNCROWUPDATEROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWUPDATEROWID2
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWUPDATEROWID2.Equals(value) = False)) Then
                Me._SYNCROWUPDATEROWID2 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWUPDATEROWID3", DbType:="UniqueIdentifier", Name:="SYNC ROWUPDATE ROWID3")> _
    Public Property SYNCROWUPDATEROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWUPDATEROWID3
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWUPDATEROWID3.Equals(value) = False)) Then
                Me._SYNCROWUPDATEROWID3 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWUPDATESYNCROWID", DbType:="Int", Name:="SYNCROW UPDATE SYNCROWID")> _
    Public Property SYNCROWUPDATESYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWUPDATESYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._SYNCROWUPDATESYNCROWID.Equals(value) = False)) Then
                Me._SYNCROWUPDATESYNCROWID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Short matches SmallInt. TABLELUID has the same type here as in the delete result, so values
    ''' from the two can be compared directly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWUPDATETABLELUID", DbType:="SmallInt", Name:="SYNCROW UPDATE TABLELUID")> _
    Public Property SYNCROWUPDATETABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWUPDATETABLELUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If ((Me._SYNCROWUPDATETABLELUID.Equals(value) = False)) Then
                Me._SYNCROWUPDATETABLELUID = value
            End If
        End Set
    End Property

End Class
