' Carries one result row of five nullable columns: two timestamps, two GUIDs tied to them and an
' identifier GUID. LINQ to SQL maps them through ColumnAttribute names that must match the result
' set letter for letter, spaces included.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PHONEMASKResult

    Private _PHONEMASKCreateDate As Nullable(Of System.DateTime)

    Private _PHONEMASKCREATEUSERID As Nullable(Of System.Guid)

    Private _PHONEMASKEditDate As Nullable(Of System.DateTime)

    Private _PHONEMASKEDITUSERID As Nullable(Of System.Guid)

    Private _PHONEMASKPHONEMASKID As Nullable(Of System.Guid)

    ''' <summary>
    ''' LINQ to SQL needs this public parameterless constructor to create the object before it
    ''' writes column values into the Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage makes LINQ to SQL write _PHONEMASKCreateDate directly, so this setter and its
    ''' comparison are skipped while a row is loaded and run only for assignments in code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONEMASK Create Date", Storage:="_PHONEMASKCreateDate", DbType:="DateTime")>
    Public Property PHONEMASKCreateDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PHONEMASKCreateDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            ' With the field at Nothing, assigning Nothing is skipped and any date is stored, and
            ' with a date present, only a date with different ticks replaces it.
            If (Me._PHONEMASKCreateDate.Equals(value) = False) Then
                Me._PHONEMASKCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONEMASK CREATEUSERID", Storage:="_PHONEMASKCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PHONEMASKCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PHONEMASKCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PHONEMASKCREATEUSERID.Equals(value) = False) Then
                Me._PHONEMASKCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Edit Date is held apart from Create Date, and the class keeps no ordering between them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONEMASK Edit Date", Storage:="_PHONEMASKEditDate", DbType:="DateTime")>
    Public Property PHONEMASKEditDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PHONEMASKEditDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PHONEMASKEditDate.Equals(value) = False) Then
                Me._PHONEMASKEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONEMASK EDITUSERID", Storage:="_PHONEMASKEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property PHONEMASKEDITUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PHONEMASKEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PHONEMASKEDITUSERID.Equals(value) = False) Then
                Me._PHONEMASKEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' As with the other GUID columns, Nothing means the column was NULL, while Guid.Empty is a
    ''' separate stored value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONEMASK PHONEMASKID", Storage:="_PHONEMASKPHONEMASKID", DbType:="UniqueIdentifier")>
    Public Property PHONEMASKPHONEMASKID() As Nullable(Of System.Guid)
        Get
            Return Me._PHONEMASKPHONEMASKID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PHONEMASKPHONEMASKID.Equals(value) = False) Then
                Me._PHONEMASKPHONEMASKID = value
            End If
        End Set
    End Property

End Class
