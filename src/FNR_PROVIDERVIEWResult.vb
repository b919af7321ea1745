Imports System

''' <summary>
''' One row returned by dbo.FNR_PROVIDERVIEW. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PROVIDERVIEWResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
