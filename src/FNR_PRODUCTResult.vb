Imports System

''' <summary>
''' One row returned by dbo.FNR_PRODUCT. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PRODUCTResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
