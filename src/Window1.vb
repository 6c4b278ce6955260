''' <summary>
''' On load, Window1 opens a Child1 form as its MDI child, setting MdiParent before Show. Clicking
''' MenuItem2 shows an information message box confirming the event fired.
''' </summary>
Public Class Window1

    Private Sub MenuItem2_Click(sender As Object, e As System.EventArgs) Handles MenuItem2.Click
        Wisej.Web.MessageBox.Show("MenuItem2.Click Fired", "Message", Wisej.Web.MessageBoxButtons.OK, Wisej.Web.MessageBoxIcon.Information)
    End Sub

    Private Sub Window1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim w As New Child1
        w.MdiParent = Me
        w.Show()
    End Sub

End Class
