''' <summary>
''' What the three image windows (Form3, Form7 and Form13, one per grid size) share.
''' </summary>
Friend Module ImageWindow

    ''' <summary>
    ''' Runs on a window's Timer1 tick: saves the window's picture as PNG where the user chooses,
    ''' then stops the timer and closes the window.
    ''' </summary>
    Sub SaveCapture(window As Form, picture As PictureBox, dialog As SaveFileDialog, timer As System.Windows.Forms.Timer)
        ' Any error jumps to the end, leaving the window open and its timer running.
        On Error GoTo enddime
        Dim s As New ScreenShot.ScreenCapture
        Dim m As Image
        Dim fmt As System.Drawing.Imaging.ImageFormat
        ' The capture is taken before the save dialog opens, so the dialog is not in the image.
        m = s.CaptureWindow(window.Handle)
        picture.BackgroundImage = m
        picture.BringToFront()
        fmt = System.Drawing.Imaging.ImageFormat.Png
        dialog.ShowDialog()
        picture.BackgroundImage.Save(dialog.FileName, fmt)
        If My.Settings.cloudupload = True Then
            My.Settings.picturelocation = dialog.FileName
        End If
        timer.Enabled = False
        window.Close()
        Exit Sub
enddime:
    End Sub

End Module
