Imports System

''' <summary>
''' One row returned by dbo.FNR_ACTIVITYPRIORITY. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACTIVITYPRIORITYResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
