' Stand-in for Telerik's controls: the panel, script manager and code block that the page holds.

''' <summary>A panel (a div) that holds its children; postbacks are whole pages here.</summary>
Public Class RadAjaxPanel
    Inherits Panel
End Class

''' <summary>Takes its settings and renders nothing.</summary>
Public Class RadScriptManager
    Inherits Control

    Public Property AsyncPostBackTimeout As Integer
End Class

''' <summary>Renders what it holds.</summary>
Public Class RadCodeBlock
    Inherits Control
End Class
