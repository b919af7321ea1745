Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWT_WORKFLOW_ARCHIVE. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWT_WORKFLOW_ARCHIVE")>  _
Public Class VWT_WORKFLOW_ARCHIVE
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
