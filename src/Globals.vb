''' <summary>
''' Gives shared access to the add-in instance and to a ribbon collection, which is created on first
''' read and returns the typed ribbon through GetRibbon.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
 System.Diagnostics.DebuggerNonUserCode()> _
Friend NotInheritable Class Globals
	
	Private Sub New()
		
	End Sub
	
	Private Shared _ThisAddIn As ThisAddIn
	Friend Shared Property ThisAddIn() As ThisAddIn
		Get
			Return _ThisAddIn
		End Get
		Set(ByVal value As ThisAddIn)
			' Write-once: the first non-Nothing assignment sticks, and any later set throws
			' NotSupportedException, even with the same instance.
			If _ThisAddIn Is Nothing Then
				_ThisAddIn = value
			Else
				Throw New NotSupportedException
			End If
		End Set
	End Property
	
	Private Shared _ThisRibbonCollection As ThisRibbonCollection
	Friend Shared ReadOnly Property Ribbons() As ThisRibbonCollection
		Get
			' Created on first read, so later reads return that same collection.
			If _ThisRibbonCollection Is Nothing Then
				_ThisRibbonCollection = New ThisRibbonCollection
			End If
			Return _ThisRibbonCollection
		End Get
	End Property
End Class

<System.Diagnostics.DebuggerNonUserCode(), _
 System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
Friend NotInheritable Class ThisRibbonCollection
	Inherits Microsoft.Office.Tools.Ribbon.RibbonReadOnlyCollection
	
	Public Sub New()
		
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCode()> _
	Friend ReadOnly Property Ribbon1() As Word2010JB7Ribbon
		Get
			' Looks the ribbon up by its type in the inherited read-only collection.
			Return Me.GetRibbon(Of Word2010JB7Ribbon)()
		End Get
	End Property
End Class
