Imports System

''' <summary>
''' One row returned by dbo.FNR_PICKLIST. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PICKLISTResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
