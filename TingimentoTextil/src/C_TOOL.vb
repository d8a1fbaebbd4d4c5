''' <summary>
''' Renders ToolStrips in the system style but skips drawing their border.
''' </summary>
Public Class C_TOOL
    Inherits ToolStripSystemRenderer

    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
    End Sub


End Class
