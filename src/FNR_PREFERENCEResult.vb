Imports System

''' <summary>
''' One row returned by dbo.FNR_PREFERENCE. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PREFERENCEResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
