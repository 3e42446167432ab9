Imports System.Web.HttpUtility
Imports System.Math
Imports System.IO.Path
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public OpenName As String
    Public ProjectCommand As String
    Public ExplorerLaunch As Boolean
    Public savegrid As String
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Private Sub HelpClick()
        ' An empty link is ambiguous: while the worker is still busy the fetch may yet succeed,
        ' otherwise it has failed.
        If HelpURL = "" Then
            If BackgroundWorker1.IsBusy Then
                MsgBox("Pixel Art is getting the latest help link. Please wait.", vbExclamation, "Obtaining URL")
            Else
                MsgBox("Pixel Art failed to get the latest help link. Please check your Internet connection and restart Pixel Art.", vbExclamation, "Unable To Obtain URL")
            End If
        Else
            Process.Start(HelpURL)
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs)
        ' Set before Form9 is shown, along with OpenName.
        ProjectCommand = "open"
        Dim filePath As String = OpenFileDialog1.FileName
        ' Only the file name is kept, so "C:\Art\cat.pxl" gives the title "cat.pxl - Pixel Art".
        OpenName = System.IO.Path.GetFileName(filePath)
        Me.Text = OpenName & " - Pixel Art"
        Form9.Show()
    End Sub
End Class
