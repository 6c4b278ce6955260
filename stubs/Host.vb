' Stand-in for the Wisej server's part (the host, not rebuilt): it starts the application named
' in Default.json and keeps its windows alive until the desktop is closed.
Namespace Wisej.Web

    Module Host

        Sub Main()
            Dim folder = AppDomain.CurrentDomain.BaseDirectory
            Dim config = New System.Web.Script.Serialization.JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(
                System.IO.File.ReadAllText(System.IO.Path.Combine(folder, "Default.json")))
            ' "startup" reads "Namespace.Type.Method, Assembly".
            Dim startup = CStr(config("startup")).Split(","c)
            Dim method = startup(0).Trim()
            Dim dot = method.LastIndexOf("."c)
            Type.GetType(method.Substring(0, dot) & "," & startup(1), True).GetMethod(method.Substring(dot + 1)).Invoke(Nothing, Nothing)
            System.Windows.Forms.Application.Run(Application.Desktop)
        End Sub

    End Module

End Namespace
