' Stand-in for Wisej.Web's MenuBar and MenuItem, built on the Windows Forms menu strip.
Namespace Wisej.Web

    Public Class MenuBar
        Inherits System.Windows.Forms.MenuStrip

        Public ReadOnly Property MenuItems As MenuItemCollection
            Get
                Return New MenuItemCollection(Items)
            End Get
        End Property

    End Class

    Public Class MenuItem
        Inherits System.Windows.Forms.ToolStripMenuItem

        ''' <summary>
        ''' The sub-items, shown in the item's drop-down.
        ''' </summary>
        Public ReadOnly Property MenuItems As MenuItemCollection
            Get
                Return New MenuItemCollection(DropDownItems)
            End Get
        End Property

        ''' <summary>
        ''' The position of the item among the items of its menu; setting it moves the item there.
        ''' </summary>
        Public Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Items.IndexOf(Me))
            End Get
            Set(value As Integer)
                If Owner Is Nothing Then Return
                Dim items = Owner.Items
                items.Remove(Me)
                items.Insert(value, Me)
            End Set
        End Property

    End Class

    Public Class MenuItemCollection

        Private ReadOnly m_Items As System.Windows.Forms.ToolStripItemCollection

        Friend Sub New(items As System.Windows.Forms.ToolStripItemCollection)
            m_Items = items
        End Sub

        Public Sub AddRange(items() As MenuItem)
            m_Items.AddRange(items)
        End Sub

    End Class

End Namespace
