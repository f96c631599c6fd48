' Stands in for Word 2010 and the Office tools runtime that load the add-in.
Namespace Microsoft.Office.Tools

	Public MustInherit Class AddInBase
		Protected Friend MustOverride Function RequestComAddInAutomationService() As Object
	End Class
End Namespace

Namespace Microsoft.Office.Tools.Ribbon

	Public MustInherit Class RibbonBase
	End Class

	Public Class RibbonReadOnlyCollection
		Private _ribbon As Object
		Public Function GetRibbon(Of T As New)() As T
			If _ribbon Is Nothing Then
				_ribbon = New T
			End If
			Return _ribbon
		End Function
	End Class
End Namespace

Namespace Microsoft.Office.Interop.Word

	Public Class Document
		Public FullName As String
		''' <summary>
		''' Writes the file's text to the console, unlike Word, which sends the document to a
		''' printer.
		''' </summary>
		Public Sub PrintOut()
			Console.Write(IO.File.ReadAllText(FullName))
		End Sub
	End Class

	Public Class Application
		Public Documents As New List(Of Document)

		Shared Sub Main(ByVal args() As String)
			Dim app As New Application
			For Each f In args
				app.Documents.Add(New Document With {.FullName = IO.Path.GetFullPath(f)})
			Next
			Dim addIn As Tools.AddInBase = Activator.CreateInstance(Type.GetType("WordMIVAREX_2010.ThisAddIn, WordMIVAREX2010", True), app)
			addIn.RequestComAddInAutomationService().batch()
		End Sub
	End Class
End Namespace
