Imports System

''' <summary>
''' One row returned by dbo.FNR_ACTIVITYSERIESITEM. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACTIVITYSERIESITEMResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
