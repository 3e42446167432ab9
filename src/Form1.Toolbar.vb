Imports System.Web.HttpUtility
Imports System.Math
Imports System.IO.Path
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds only the file name of the project last chosen in the open dialog; FileOk builds the
    ''' window title from it.
    ''' </summary>
    Public OpenName As String
    ''' <summary>
    ''' In this code it is always "save" or "open", and it is always set just before Form9 is shown.
    ''' </summary>
    Public ProjectCommand As String
    ''' <summary>
    ''' When True, OpenProject takes its path from the first command-line argument instead of
    ''' OpenFileDialog1. It then sets this back to False, so later opens use the dialog.
    ''' </summary>
    Public ExplorerLaunch As Boolean
    Public savegrid As String
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Private Sub Upload_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click, UploadToolStripMenuItem.Click
        SaveImage()
        ' Set after SaveImage, which clears it; the image window's timer reads it later.
        My.Settings.cloudupload = True
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        HelpClick()
    End Sub

    ''' <summary>
    ''' HelpURL is set only in the worker's DoWork. If the update check there throws, DoWork exits
    ''' before the help fetch, and the link stays empty.
    ''' </summary>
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

    ''' <summary>
    ''' The pictures of the toolbar: ...Button1 at rest, ...Button2 under the pointer.
    ''' </summary>
    Private Shared ReadOnly ToolbarPictures As New Dictionary(Of String, String) From {
        {"PictureBox2", "NewButton"}, {"PictureBox17", "OpenButton"}, {"PictureBox19", "SaveButton"}, {"PictureBox20", "ImageButton"},
        {"PictureBox21", "UploadButton"}, {"PictureBox22", "HelpButton"}, {"PictureBox23", "AboutButton"}, {"PictureBox24", "ThemeButton"}}

    ''' <summary>
    ''' The sender's name must be a key of ToolbarPictures or the lookup throws; PictureBox17 gives
    ''' the resource name "OpenButton2".
    ''' </summary>
    Private Sub Toolbar_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter, PictureBox17.MouseEnter, PictureBox19.MouseEnter, PictureBox20.MouseEnter, PictureBox21.MouseEnter, PictureBox22.MouseEnter, PictureBox23.MouseEnter, PictureBox24.MouseEnter
        Dim picture = CType(sender, PictureBox)
        picture.BackgroundImage = CType(My.Resources.ResourceManager.GetObject(ToolbarPictures(picture.Name) & "2"), Image)
    End Sub

    Private Sub Toolbar_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PictureBox17.MouseLeave, PictureBox19.MouseLeave, PictureBox20.MouseLeave, PictureBox21.MouseLeave, PictureBox22.MouseLeave, PictureBox23.MouseLeave, PictureBox24.MouseLeave
        Dim picture = CType(sender, PictureBox)
        picture.BackgroundImage = CType(My.Resources.ResourceManager.GetObject(ToolbarPictures(picture.Name) & "1"), Image)
    End Sub

    Private Sub PictureBox6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.BackgroundImage = My.Resources.SettingsArrow_Enter
    End Sub

    Private Sub PictureBox6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.BackgroundImage = My.Resources.SettingsArrow
    End Sub

    ''' <summary>
    ''' Steps through the themes that Form1_Load knows and shows the new one's picture.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        Dim themes() As String = {"yellow", "red", "purple", "green", "blue", "orange"}
        ' An unknown theme gives index -1, so the next theme is "yellow". The last one, "orange"
        ' at index 5, also wraps to "yellow", since 6 Mod 6 = 0.
        My.Settings.theme = themes((Array.IndexOf(themes, My.Settings.theme) + 1) Mod themes.Length)
        ' Proper case turns "purple" into "Purple", the resource name that is looked up.
        MenuPanelBckg.BackgroundImage = CType(My.Resources.ResourceManager.GetObject(StrConv(My.Settings.theme, VbStrConv.ProperCase)), Image)
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        MsgBox("Pixel Art" & vbNewLine & "Version " & Application.ProductVersion, vbInformation, "About Pixel Art")
    End Sub

    Private Sub New_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click, NewToolStripMenuItem.Click
        NewProject()
    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click, SaveToolStripMenuItem.Click
        ' On Cancel nothing changes. SaveProject later writes to the file name this dialog holds.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ProjectCommand = "save"
            ' Form9 calls SaveProject, whose Finally closes Form9 even when writing fails.
            Form9.Show()
        End If
    End Sub

    Private Sub Open_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click, OpenToolStripMenuItem.Click
        ' The dialog result is not checked here, because FileOk runs only when a file is confirmed
        ' and does the rest.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Set before Form9 is shown, along with OpenName.
        ProjectCommand = "open"
        ' OpenProject reads OpenFileDialog1.FileName again itself, unless ExplorerLaunch is set.
        Dim filePath As String = OpenFileDialog1.FileName
        ' Only the file name is kept, so "C:\Art\cat.pxl" gives the title "cat.pxl - Pixel Art".
        OpenName = System.IO.Path.GetFileName(filePath)
        Me.Text = OpenName & " - Pixel Art"
        Form9.Show()
    End Sub
End Class
