Imports System

''' <summary>
''' One row returned by dbo.FNR_RESOURCE. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_RESOURCEResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
