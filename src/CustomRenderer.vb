''' <summary>
''' Draws the menu bar flat in its own BackColor, and the item under the mouse or opened as a flat
''' rectangle in one highlight colour, instead of the professional renderer's gradients.
''' </summary>
Public Class CustomRenderer
    Inherits ToolStripProfessionalRenderer

    Private Shared ReadOnly Highlight As Color = Color.FromArgb(215, 215, 215)

    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
        Using brush As New SolidBrush(e.ToolStrip.BackColor)
            e.Graphics.FillRectangle(brush, e.AffectedBounds)
        End Using
    End Sub

    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)
        If e.Item.Selected OrElse e.Item.Pressed Then
            Using brush As New SolidBrush(Highlight)
                e.Graphics.FillRectangle(brush, New Rectangle(Point.Empty, e.Item.Size))
            End Using
        End If
    End Sub
End Class
