Imports System

''' <summary>
''' One row returned by dbo.FNR_PRODUCTSERVICE. No column is mapped, because nothing reads this result.
''' </summary>
Public Class FNR_PRODUCTSERVICEResult

	Public Sub New()
		MyBase.New()
	End Sub
End Class
