Imports System

''' <summary>
''' One row returned by dbo.FNR_PICKLIST_SYSCOLUMN. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PICKLIST_SYSCOLUMNResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
