''' <summary>
''' Adds nothing to Wisej.Web.Form; the tests expect it as Window1's only MDI child.
''' </summary>
Public Class Child1
    Inherits Wisej.Web.Form

End Class
