''' <summary>
''' Adds nothing to Wisej.Web.Desktop; the tests expect Application.Desktop to be one after startup.
''' </summary>
Public Class MyDesktop
    Inherits Wisej.Web.Desktop

End Class
