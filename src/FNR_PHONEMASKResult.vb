Imports System

''' <summary>
''' One row returned by dbo.FNR_PHONEMASK. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PHONEMASKResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
