' Stand-in for Wisej.Web's Form, Desktop and Application, handed on to Windows Forms.
Namespace Wisej.Web

    Public Class Form
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Shows the form; a top-level window (one with no MdiParent) is owned by the desktop, so it stays on it.
        ''' </summary>
        Public Shadows Sub Show()
            If MdiParent Is Nothing Then Owner = Application.Desktop
            MyBase.Show()
        End Sub

    End Class

    ''' <summary>
    ''' The page of the browser that the windows of a session open on.
    ''' </summary>
    Public Class Desktop
        Inherits System.Windows.Forms.Form

        Public Sub New()
            Bounds = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
        End Sub

    End Class

    Public NotInheritable Class Application

        Private Shared s_Desktop As Desktop

        ''' <summary>
        ''' The desktop of the session; it is shown as soon as it is assigned.
        ''' </summary>
        Public Shared Property Desktop As Desktop
            Get
                Return s_Desktop
            End Get
            Set(value As Desktop)
                s_Desktop = value
                value.Show()
            End Set
        End Property

    End Class

End Namespace
