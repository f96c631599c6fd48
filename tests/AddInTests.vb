''' <summary>
''' Runs the stub host end to end and checks print order and ribbon identity.
''' </summary>
Public Class AddInTests
	
	<Fact>
	Public Sub LoadsOnceAndBatchPrintsEveryDocument()
		Dim a = IO.Path.GetTempFileName(), b = IO.Path.GetTempFileName()
		IO.File.WriteAllText(a, "first ")
		IO.File.WriteAllText(b, "second")
		Dim out As New IO.StringWriter
		Console.SetOut(out)
		Microsoft.Office.Interop.Word.Application.Main({a, b})
		' Documents print in the order they were passed to Main, so a's text comes before b's.
		Assert.Equal("first second", out.ToString())
		' Activator.CreateInstance wraps any exception thrown by the ThisAddIn constructor in
		' TargetInvocationException.
		Dim e = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Microsoft.Office.Interop.Word.Application.Main({}))
		Assert.IsType(Of NotSupportedException)(e.InnerException)
	End Sub
	
	<Fact>
	Public Sub RibbonIsOneInstance()
		Dim r = WordMIVAREX_2010.Globals.Ribbons.Ribbon1
		Assert.NotNull(r)
		Assert.Same(r, WordMIVAREX_2010.Globals.Ribbons.Ribbon1)
	End Sub
End Class
