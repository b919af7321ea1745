Imports System
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of dbo.MY_RECORD_CONTACT. No column is mapped, because nothing reads it.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.MY_RECORD_CONTACT")>  _
Public Class MY_RECORD_CONTACT
	
	Public Sub New()
		MyBase.New
	End Sub
End Class
