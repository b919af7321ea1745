Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWX_ATTACHMENT_ASSOCIATIONS. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_ATTACHMENT_ASSOCIATIONS")>  _
Public Class VWX_ATTACHMENT_ASSOCIATIONS
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
