Imports System

''' <summary>
''' One row returned by dbo.FNR_ACCESSOR_SETTING. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_ACCESSOR_SETTINGResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
