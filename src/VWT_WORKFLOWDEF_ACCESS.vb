Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWT_WORKFLOWDEF_ACCESS. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWT_WORKFLOWDEF_ACCESS")>  _
Public Class VWT_WORKFLOWDEF_ACCESS
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
