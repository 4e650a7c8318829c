' Stand-in for the UI library's multipage: it renders its selected page view alone.
Namespace Telerik.Web.UI

    Public Class RadPageView
        Inherits Control
    End Class

    ' A div whose SelectedIndex is kept in view state, so that it lasts across postbacks.
    Public MustInherit Class SelectingControl
        Inherits WebControl

        Protected Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property
    End Class

    Public Class RadMultiPage
        Inherits SelectingControl

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim views = Controls.OfType(Of RadPageView)().ToList()
            If SelectedIndex >= 0 AndAlso SelectedIndex < views.Count Then views(SelectedIndex).RenderControl(writer)
        End Sub
    End Class

End Namespace
