Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWX_ADDRESSTYPES. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_ADDRESSTYPES")>  _
Public Class VWX_ADDRESSTYPES
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
