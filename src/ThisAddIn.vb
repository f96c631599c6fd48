''' <summary>
''' Holds the host Word application and returns a new AddInUtilities each time the COM automation
''' service is requested.
''' </summary>
Public Class ThisAddIn
	Inherits Microsoft.Office.Tools.AddInBase
	
	Friend ReadOnly Application As Microsoft.Office.Interop.Word.Application
	
	Public Sub New(ByVal application As Microsoft.Office.Interop.Word.Application)
		Me.Application = application
		' AddInUtilities.batch reaches Application through this shared reference, so it must be
		' set before batch runs.
		Globals.ThisAddIn = Me
	End Sub
	
	Protected Overrides Function RequestComAddInAutomationService() As Object
		Return New AddInUtilities
	End Function
End Class
