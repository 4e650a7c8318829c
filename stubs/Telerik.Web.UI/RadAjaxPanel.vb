' Stand-in for the UI library's Ajax controls. Postbacks here are whole pages:
' the panel is a plain Panel, and the two managers render nothing.
Namespace Telerik.Web.UI

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

    Public Class RadAjaxManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

End Namespace
