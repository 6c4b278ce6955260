' The UI tests stay in this one class: Mono's Windows Forms runs on one thread.
Public Class WindowTests
    Implements IDisposable

    ''' <summary>
    ''' Single throws unless the startup path leaves exactly one Window1 open.
    ''' </summary>
    Private Function Start() As Window1
        Program.Main()
        Return Application.OpenForms.OfType(Of Window1)().Single()
    End Function

    <Fact>
    Public Sub MainShowsWindow1OnMyDesktop()
        Dim w = Start()
        Assert.IsType(Of MyDesktop)(Wisej.Web.Application.Desktop)
        Assert.True(Wisej.Web.Application.Desktop.Visible)
        Assert.True(w.Visible)
        Assert.Same(Wisej.Web.Application.Desktop, w.Owner)
        Assert.Equal("Window1", w.Text)
        Assert.True(w.Controls.Contains(w.MenuBar1))
        Assert.True(w.Controls.Contains(w.StatusBar1))
    End Sub

    <Fact>
    Public Sub Window1OpensChild1InsideItself()
        Dim w = Start()
        ' This fails unless exactly one MDI child is open and that child is a Child1.
        Dim child = Assert.IsType(Of Child1)(Assert.Single(w.MdiChildren))
        Assert.Same(w, child.MdiParent)
    End Sub

    <Fact>
    Public Sub TestClickShowsTheMessage()
        Dim w = Start()
        Dim caption As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            ' The click blocks until the modal box is closed, so the timer closes it.
            AddHandler timer.Tick, Sub()
                                       ' This runs every 100 ms and returns while no modal form is
                                       ' open yet, so the timer keeps polling.
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If box Is Nothing Then Return
                                       ' The timer stops before the close, so a later tick cannot
                                       ' close some other form.
                                       timer.Stop()
                                       caption = box.Text
                                       box.Close()
                                   End Sub
            timer.Start()
            w.MenuItem2.PerformClick()
        End Using
        ' If no modal box ever appeared, caption is still Nothing and this assert fails.
        Assert.Equal("Message", caption)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first because closing a form removes it from OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

End Class
