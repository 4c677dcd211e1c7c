''' <summary>
''' The launcher's jobs, through Form1 and the settings dialog as the program joins them. One
''' class, so the forms and settings are never used by two tests at once.
''' </summary>
Public Class LauncherTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random temp folder,
    ''' icon and script.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly icon As String = Path.Combine(folder, "icon.png")
    Private ReadOnly app As String = Path.Combine(folder, "app.sh")

    Public Sub New()
        Using picture As New Drawing.Bitmap(8, 8)
            picture.Save(icon)
        End Using
        ' When run, the script writes a "started" file into this folder; the tests take that file
        ' as proof that the app ran.
        File.WriteAllText(app, "#!/bin/sh" & vbLf & "echo started > """ & folder & "/started""" & vbLf)
        ' Waiting for chmod ensures the script is executable before any test clicks a tile.
        Process.Start("chmod", "+x " & app).WaitForExit()
    End Sub

    'A click as the user makes it, through the tile's own MouseClick event.
    Private Shared Sub ClickTile(ByVal tile As PictureBox, ByVal button As MouseButtons)
        ' OnMouseClick is protected, so it is reached by reflection; it raises MouseClick, which
        ' reaches Tile_MouseClick on Form1.
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tile, {New MouseEventArgs(button, 1, 1, 1, 0)})
    End Sub

    <Fact>
    Public Sub StartShowsTheSavedIcons()
        ' Set before Show, because Form1_Load reads each tile's icon setting when the window first
        ' loads.
        MySettings.Default.CAicon = icon
        Dim window As New Form1
        window.Show()
        ' 6 rows × 9 columns = 54, so this also asserts that the window holds no other controls.
        Assert.Equal(54, window.Controls.Count)
        Assert.Equal(icon, window.CA.ImageLocation)
        window.Close()
    End Sub

    <Fact>
    Public Sub ClickStartsTheApp()
        MySettings.Default.ADpath = app
        Dim window As New Form1
        window.Show()
        ClickTile(window.AD, MouseButtons.Left)
        Dim waited As Integer = 0
        ' Process.Start does not wait for the script, so this polls every 100 ms for about ten
        ' seconds at most.
        Do Until File.Exists(Path.Combine(folder, "started")) OrElse waited > 100
            Threading.Thread.Sleep(100)
            waited += 1
        Loop
        Assert.True(File.Exists(Path.Combine(folder, "started")))
        window.Close()
    End Sub

    <Fact>
    Public Sub RightClickAndEmptyPathOpenTheDialog()
        MySettings.Default.AEicon = icon
        MySettings.Default.AEpath = app
        MySettings.Default.AGicon = icon
        MySettings.Default.AGpath = ""
        Dim window As New Form1
        window.Show()
        ' ShowSettings fills the default instance, so the hook goes there; closing in Load lets
        ' ShowDialog return.
        Dim dialog As settings = MyProject.Forms.settings
        Dim seen As New List(Of String)
        Dim record As EventHandler = Sub()
                                         seen.AddRange({dialog.Label1.Text, dialog.TextBox1.Text, dialog.TextBox2.Text})
                                         dialog.Close()
                                     End Sub
        AddHandler dialog.Load, record
        ClickTile(window.AE, MouseButtons.Right)
        ClickTile(window.AG, MouseButtons.Left)
        RemoveHandler dialog.Load, record
        ' AE opens on a right-click even though it has a path, and AG opens on a left-click
        ' because its path is empty.
        Assert.Equal({"AE", icon, app, "AG", icon, ""}, seen)
        Assert.False(File.Exists(Path.Combine(folder, "started")))
        window.Close()
    End Sub

    <Fact>
    Public Sub SaveStoresTheTileAndKeepsItForTheNextRun()
        MySettings.Default.AFicon = ""
        Dim dialog As New settings
        dialog.Show()
        dialog.TextBox1.Text = icon
        dialog.TextBox2.Text = app
        ' Label1 names no tile yet, so the dialog must stay open and AFicon must stay unchanged.
        dialog.Button3.PerformClick()
        Assert.True(dialog.Visible)
        Assert.Equal("", MySettings.Default.AFicon)
        dialog.Label1.Text = "AF"
        dialog.Button3.PerformClick()
        Assert.False(dialog.Visible)
        Assert.Equal(icon, MyProject.Forms.Form1.AF.ImageLocation)
        MySettings.Default.Save()
        ' A fresh MySettings loads what Save stored, as the next start of the program would.
        Dim nextRun As New MySettings
        Assert.Equal(icon, nextRun.AFicon)
        Assert.Equal(app, nextRun.AFpath)
    End Sub

    <Fact>
    Public Sub TypingAPathSetsThePreview()
        Dim dialog As New settings
        dialog.TextBox1.Text = icon
        Assert.Equal(icon, dialog.PictureBox1.ImageLocation)
    End Sub

End Class
