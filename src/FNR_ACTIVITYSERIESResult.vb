Imports System

''' <summary>
''' One row returned by dbo.FNR_ACTIVITYSERIES. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACTIVITYSERIESResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
