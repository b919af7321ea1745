' Carries a nullable data mapping GUID and a nullable link GUID from one query row, each bound by
' LINQ to SQL to a column under AL SYNCDATA. The two values are stored independently, with no
' check that they refer to anything.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_SYNCDATAResult
    
    Private _ALSYNCDATADATAMAPPINGID As System.Nullable(Of System.Guid)
    
    Private _ALSYNCDATALINKID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL SYNCDATA DATAMAPPINGID", Storage:="_ALSYNCDATADATAMAPPINGID", DbType:="UniqueIdentifier")>  _
    Public Property ALSYNCDATADATAMAPPINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALSYNCDATADATAMAPPINGID
        End Get
        Set
            ' Equals on the Nullable boxes the incoming value; a Nothing argument matches only a
            ' field that also has no value.
            If (Me._ALSYNCDATADATAMAPPINGID.Equals(value) = false) Then
                Me._ALSYNCDATADATAMAPPINGID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL SYNCDATA LINKID", Storage:="_ALSYNCDATALINKID", DbType:="UniqueIdentifier")>  _
    Public Property ALSYNCDATALINKID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALSYNCDATALINKID
        End Get
        Set
            If (Me._ALSYNCDATALINKID.Equals(value) = false) Then
                Me._ALSYNCDATALINKID = value
            End If
        End Set
    End Property
End Class
