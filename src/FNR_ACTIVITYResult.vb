Imports System

''' <summary>
''' One row returned by dbo.FNR_ACTIVITY. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACTIVITYResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
