<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Window1
    Inherits Wisej.Web.Form
    Friend WithEvents MenuBar1 As Wisej.Web.MenuBar
    Friend WithEvents MenuItem1 As Wisej.Web.MenuItem
    Friend WithEvents StatusBar1 As Wisej.Web.StatusBar
    Friend WithEvents MenuItem2 As Wisej.Web.MenuItem

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuBar1 = New Wisej.Web.MenuBar()
        Me.MenuItem1 = New Wisej.Web.MenuItem()
        Me.StatusBar1 = New Wisej.Web.StatusBar()
        Me.MenuItem2 = New Wisej.Web.MenuItem()
        Me.SuspendLayout()
        '
        'MenuBar1
        '
        Me.MenuBar1.Dock = Wisej.Web.DockStyle.Top
        Me.MenuBar1.Location = New System.Drawing.Point(0, 0)
        Me.MenuBar1.MenuItems.AddRange(New Wisej.Web.MenuItem() {Me.MenuItem1})
        Me.MenuBar1.Name = "MenuBar1"
        Me.MenuBar1.Size = New System.Drawing.Size(793, 28)
        Me.MenuBar1.TabIndex = 1
        Me.MenuBar1.TabStop = False
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New Wisej.Web.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Name = "MenuItem1"
        Me.MenuItem1.Text = "MenuItem1"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 522)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(793, 22)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Name = "MenuItem2"
        Me.MenuItem2.Text = "Test Click"
        '
        'Window1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = Wisej.Web.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 544)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.MenuBar1)
        Me.IsMdiContainer = True
        Me.Name = "Window1"
        Me.Text = "Window1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
