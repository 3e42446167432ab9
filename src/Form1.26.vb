Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Only shows a modal error; the caller must still cancel the open.
    ''' </summary>
    Sub ArchWarning()
        MsgBox("Pixel Art (64-bit) is needed to open this file due to memory restrictions.", vbCritical, "Unable To Open File")
    End Sub
End Class
