''' <summary>
''' Batch-prints every document open in the add-in's Word application.
''' </summary>
Public Class AddInUtilities
	Implements IAddInUtilities
	
	Public Sub batch() Implements IAddInUtilities.batch
		For Each doc In Globals.ThisAddIn.Application.Documents
			doc.PrintOut()
		Next
	End Sub
End Class
