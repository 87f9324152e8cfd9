Option Explicit On
Option Strict On

Namespace DatabaseFilter

	Public Class clsFilter_UserInLicense

		Public Sub New()
		End Sub

		''' <summary>
		''' The general groups default to included, while the WithDorlazaBackOffice groups below default
		''' to excluded.
		''' </summary>
		Public Property WithAdmin As Boolean = True
		Public Property WithAgents As Boolean = True
		Public Property WithUsers As Boolean = True

		Public Property WithDorlazaBackOfficeUser As Boolean = False
		Public Property WithDorlazaBackOfficeAdminUser As Boolean = False
		Public Property WithDorlazaBackOfficeAgent As Boolean = False
		Public Property WithDorlazaBackOfficeAdminAgent As Boolean = False

	End Class
End Namespace
