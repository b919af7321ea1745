' Carries one nullable data mapping GUID from a query row, bound by LINQ to SQL to the column AL
' DATAMAPPING DATAMAPPINGID.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_DATAMAPPINGResult
    
    Private _ALDATAMAPPINGDATAMAPPINGID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL DATAMAPPING DATAMAPPINGID", Storage:="_ALDATAMAPPINGDATAMAPPINGID", DbType:="UniqueIdentifier")>  _
    Public Property ALDATAMAPPINGDATAMAPPINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALDATAMAPPINGDATAMAPPINGID
        End Get
        Set
            ' Assigns only when the value differs, so repeating the same Guid leaves the field
            ' untouched.
            If (Me._ALDATAMAPPINGDATAMAPPINGID.Equals(value) = false) Then
                Me._ALDATAMAPPINGDATAMAPPINGID = value
            End If
        End Set
    End Property
End Class
