' Stand-in for Wisej.Web's StatusBar, MessageBox and the enums the designer assigns, handed on to
' Windows Forms; each enum member has the value of its Windows Forms twin.
Namespace Wisej.Web

    Public Class StatusBar
        Inherits System.Windows.Forms.StatusBar

    End Class

    Public NotInheritable Class MessageBox

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As System.Windows.Forms.DialogResult
            Return System.Windows.Forms.MessageBox.Show(text, caption, CType(buttons, System.Windows.Forms.MessageBoxButtons), CType(icon, System.Windows.Forms.MessageBoxIcon))
        End Function

    End Class

    Public Enum DockStyle
        Top = System.Windows.Forms.DockStyle.Top
    End Enum

    Public Enum AutoScaleMode
        Font = System.Windows.Forms.AutoScaleMode.Font
    End Enum

    Public Enum MessageBoxButtons
        OK = System.Windows.Forms.MessageBoxButtons.OK
    End Enum

    Public Enum MessageBoxIcon
        Information = System.Windows.Forms.MessageBoxIcon.Information
    End Enum

End Namespace
