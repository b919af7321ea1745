Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of the view dbo.VWX_BACKUPAPPLOCK. No column is mapped, because nothing reads this view.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_BACKUPAPPLOCK")>  _
Public Class VWX_BACKUPAPPLOCK
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
