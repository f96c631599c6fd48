''' <summary>
''' Ribbon type for the add-in, with no members of its own.
''' </summary>
Public Class Word2010JB7Ribbon
	Inherits Microsoft.Office.Tools.Ribbon.RibbonBase
End Class
