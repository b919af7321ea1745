Imports System

''' <summary>
''' One row returned by dbo.FNR_ACTIVITY_ABL_ACTIVITY. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACTIVITY_ABL_ACTIVITYResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
