''' <summary>
''' Base class of the application's pages. Implementing IRequiresSessionState makes ASP.NET
''' load the session for the page, which reads Session("DoCode") while it renders.
''' </summary>
Public Class GlobalPage
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
