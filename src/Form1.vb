''' <summary>
''' The main window: 54 tiles, AA to FI. A click on a tile starts its app; a right-click, or a
''' click on a tile with no app, opens the settings dialog for that tile.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Places each tile in the grid, shows its saved icon and wires its clicks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For row As Integer = 0 To 5
            For column As Integer = 0 To 8
                Dim code As String = "ABCDEF"(row) & "ABCDEFGHI"(column)
                Dim tile As PictureBox = Me.GetType().GetProperty(code, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Me, Nothing)
                tile.Name = code
                tile.SetBounds(8 + column * 72, 8 + row * 72, 64, 64)
                tile.SizeMode = PictureBoxSizeMode.Zoom
                tile.ImageLocation = My.Settings(code & "icon")
                AddHandler tile.MouseClick, AddressOf Tile_MouseClick
                Me.Controls.Add(tile)
            Next
        Next
    End Sub

    Private Sub Tile_MouseClick(ByVal sender As System.Object, ByVal e As MouseEventArgs)
        Dim code As String = sender.Name
        If e.Button = MouseButtons.Right OrElse String.IsNullOrEmpty(My.Settings(code & "path")) Then
            ShowSettings(code)
        Else
            Process.Start(My.Settings(code & "path"))
        End If
    End Sub

    ''' <summary>
    ''' Opens the dialog for one tile with its current icon and app. Its Save then updates the tile
    ''' on this window, the default instance of Form1.
    ''' </summary>
    Private Sub ShowSettings(ByVal code As String)
        settings.Label1.Text = code
        settings.TextBox1.Text = My.Settings(code & "icon")
        settings.TextBox2.Text = My.Settings(code & "path")
        settings.ShowDialog()
    End Sub

End Class
