Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Only shows a modal error; the caller must still cancel the open.
    ''' </summary>
    Sub ArchWarning()
        MsgBox("Pixel Art (64-bit) is needed to open this file due to memory restrictions.", vbCritical, "Unable To Open File")
    End Sub

    ''' <summary>
    ''' Writes and reads a project file's colours as My.Settings does.
    ''' </summary>
    Private Shared ReadOnly ColourText As ComponentModel.TypeConverter = ComponentModel.TypeDescriptor.GetConverter(GetType(Color))

    ''' <summary>
    ''' The cells of a grid in the order of their numbers, the order of a project file.
    ''' </summary>
    Private Function GridCells(grid As Panel) As List(Of Control)
        Return grid.Controls.Cast(Of Control)().OrderBy(Function(cell) CInt(cell.Name.Substring("Panel".Length))).ToList()
    End Function

    ''' <summary>
    ''' Called by Form9. A project file is plain text: the shown grid's number of cells (400, 900 or
    ''' 1600), then one line for each cell's colour, as My.Settings writes colours.
    ''' </summary>
    Public Sub SaveProject()
        Try
            Dim grid = {GridPanel400, GridPanel900, GridPanel1600}.First(Function(g) g.Visible)
            Dim lines As New List(Of String) From {grid.Controls.Count.ToString}
            For Each cell In GridCells(grid)
                lines.Add(ColourText.ConvertToInvariantString(cell.BackColor))
            Next
            IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
            Me.Text = IO.Path.GetFileName(SaveFileDialog1.FileName) & " - Pixel Art"
        Finally
            ' Form9's timer would otherwise call this again every second.
            Form9.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Called by Form9: opens the file OpenFileDialog1 names, or the one given on the command line.
    ''' The whole file is read before the drawing changes, so a damaged file leaves it as it was.
    ''' </summary>
    Public Sub OpenProject()
        On Error GoTo unable
        Dim path As String = If(ExplorerLaunch, My.Application.CommandLineArgs(0), OpenFileDialog1.FileName)
        ExplorerLaunch = False
        Dim lines() As String = IO.File.ReadAllLines(path)
        Dim size As Integer = Array.IndexOf({"400", "900", "1600"}, lines(0))
        Dim cells = GridCells({GridPanel400, GridPanel900, GridPanel1600}(size))
        Dim colours As New List(Of Color)
        For Each line In lines.Skip(1)
            colours.Add(CType(ColourText.ConvertFromInvariantString(line), Color))
        Next
        If colours.Count <> cells.Count Then Err.Raise(5)
        ' Form9's timer would otherwise call this again every second.
        Form9.Close()
        If size = 2 AndAlso Not Environment.Is64BitProcess Then
            ArchWarning()
            Exit Sub
        End If
        ShowGrid({PictureBox3, PictureBox12, PictureBox4}(size))
        For i = 0 To cells.Count - 1
            cells(i).BackColor = colours(i)
        Next
        Exit Sub
unable:
        Form9.Close()
        MsgBox("Pixel Art was unable to open the selected file.", vbCritical, "Unable To Open File")
    End Sub
End Class
