' Exposes a single parameterless batch method to late-bound COM clients via IDispatch.
Imports System.Runtime.InteropServices

<ComVisible(True), _
InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface IAddInUtilities

    Sub batch()

End Interface
