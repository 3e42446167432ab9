Namespace ScreenShot

    ''' <summary>
    ''' Takes the picture of a window as it shows on the screen.
    ''' </summary>
    Public Class ScreenCapture

        ''' <summary>
        ''' The picture of the top-level window with the given handle, copied from the screen, so
        ''' the window must be shown and uncovered.
        ''' </summary>
        Public Function CaptureWindow(ByVal handle As IntPtr) As Image
            Dim bounds As Rectangle = Control.FromHandle(handle).Bounds
            Dim picture As New Bitmap(bounds.Width, bounds.Height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)
            End Using
            Return picture
        End Function
    End Class
End Namespace
