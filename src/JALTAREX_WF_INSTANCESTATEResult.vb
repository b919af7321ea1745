Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one query row with a nullable edit timestamp and a nullable Guid identifier, each mapped
''' by ColumnAttribute to its spaced column name and backing field. The two values are independent
''' of each other.
''' </summary>
Public Class JALTAREX_WF_INSTANCESTATEResult
    
    Private _WFINSTANCESTATEEDITDATE As System.Nullable(Of System.DateTime)
    
    Private _WFINSTANCESTATEINSTANCESTATEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WF INSTANCESTATE EDITDATE", Storage:="_WFINSTANCESTATEEDITDATE", DbType:="DateTime")>  _
    Public Property WFINSTANCESTATEEDITDATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._WFINSTANCESTATEEDITDATE
        End Get
        Set
            ' DateTime equality compares ticks only, not Kind. Assigning the same instant marked
            ' Local over one marked Unspecified therefore counts as equal and is skipped.
            If (Me._WFINSTANCESTATEEDITDATE.Equals(value) = false) Then
                Me._WFINSTANCESTATEEDITDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WF INSTANCESTATE INSTANCESTATEID", Storage:="_WFINSTANCESTATEINSTANCESTATEID", DbType:="UniqueIdentifier")>  _
    Public Property WFINSTANCESTATEINSTANCESTATEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WFINSTANCESTATEINSTANCESTATEID
        End Get
        Set
            If (Me._WFINSTANCESTATEINSTANCESTATEID.Equals(value) = false) Then
                Me._WFINSTANCESTATEINSTANCESTATEID = value
            End If
        End Set
    End Property
End Class
