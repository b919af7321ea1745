Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWT_SECONDARY_CONTACT. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWT_SECONDARY_CONTACT")>  _
Public Class VWT_SECONDARY_CONTACT
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
