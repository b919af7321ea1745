''' <summary>
''' Holds two nullable GUIDs read from UniqueIdentifier columns, each mapped by a ColumnAttribute
''' onto its own private Storage field. LINQ to SQL fills those fields directly when rows are read.
''' Either value may be Nothing on its own, and the class neither relates nor checks the two.
''' </summary>
Public Class JALTAREX_ABL_SCHEDULEDFORResult
    
    Private _ABLSCHEDULEDFORABL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ABLSCHEDULEDFORSCHEDULEDFORID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL SCHEDULEDFOR ABL_ACTIVITYID", Storage:="_ABLSCHEDULEDFORABL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ABLSCHEDULEDFORABL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ABLSCHEDULEDFORABL_ACTIVITYID
        End Get
        Set
            ' Guid equality compares all sixteen bytes, so the store is skipped only for the
            ' identical GUID or when both sides are Nothing.
            If (Me._ABLSCHEDULEDFORABL_ACTIVITYID.Equals(value) = false) Then
                Me._ABLSCHEDULEDFORABL_ACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL SCHEDULEDFOR SCHEDULEDFORID", Storage:="_ABLSCHEDULEDFORSCHEDULEDFORID", DbType:="UniqueIdentifier")>  _
    Public Property ABLSCHEDULEDFORSCHEDULEDFORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ABLSCHEDULEDFORSCHEDULEDFORID
        End Get
        Set
            ' The same rule applies here independently. Changing one GUID never touches the other.
            If (Me._ABLSCHEDULEDFORSCHEDULEDFORID.Equals(value) = false) Then
                Me._ABLSCHEDULEDFORSCHEDULEDFORID = value
            End If
        End Set
    End Property
End Class
