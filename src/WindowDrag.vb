''' <summary>
''' Drags the borderless window by its background. On Windows, WndProc turns the client area's hit
''' test into the caption's and the system drags the window; Mono's X11 forms never send that hit
''' test (seen here), so the same drag is done from the mouse.
''' </summary>
Partial Public Class GuildMaker
    Private DragStart As Point

    Private Sub StartDrag(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then DragStart = e.Location
    End Sub

    Private Sub DragWindow(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then Location = New Point(Location.X + e.X - DragStart.X, Location.Y + e.Y - DragStart.Y)
    End Sub
End Class
