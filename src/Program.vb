''' <summary>
''' Installs a new MyDesktop as the Wisej desktop, then opens Window1.
''' </summary>
Module Program

    Sub Main()
        Wisej.Web.Application.Desktop = New MyDesktop
        Dim w As New Window1
        w.Show()
    End Sub

End Module
