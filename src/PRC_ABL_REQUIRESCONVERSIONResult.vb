Imports System.Data.Linq.Mapping

Public Class PRC_ABL_REQUIRESCONVERSIONResult

    ''' <summary>
    ''' ReturnCode arrives as a result column and can be Nothing. Check HasValue before comparing it
    ''' to a code.
    ''' </summary>
    Private _ReturnCode As System.Nullable(Of Integer)
    <Column(Storage:="_ReturnCode", DbType:="Int")>
    Public Property ReturnCode() As System.Nullable(Of Integer)
        Get
            Return Me._ReturnCode
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._ReturnCode.Equals(value) Then
                Me._ReturnCode = value
            End If
        End Set
    End Property
End Class
