''' <summary>
''' Checks organisers created through the main window's Organiser page. The tests cover restoring
''' one after a restart, the name rules, saving dropped and removed items, the collapse and resize
''' menus, and the resize grip. They also cover page options and desktop icons applied when an
''' organiser loads, and reading only that organiser's own list lines. Each test begins with an
''' empty config folder and a new main window. Dispose disposes every open organiser and deletes the
''' temporary file that the tests drop.
''' </summary>
Public Class OrganiserTests
    Implements IDisposable

    Private ReadOnly Main As Form1
    ''' <summary>
    ''' GetTempFileName creates the file, so drops use a path that really exists.
    ''' </summary>
    Private ReadOnly Dropped As String = Path.GetTempFileName()

    Public Sub New()
        FreshConfig()
        Main = StartMainWindow()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseOrganisers()
        MyProject.Forms.Form1 = Nothing
        File.Delete(Dropped)
    End Sub

    Private Shared Sub CloseOrganisers()
        For Each form As PhoenixOrganiserForm In Application.OpenForms.OfType(Of PhoenixOrganiserForm)().ToList()
            form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Going through the page's button takes the same route a user does, including the save after
    ''' creation.
    ''' </summary>
    Private Function Create(organiserName As String) As PhoenixOrganiserForm
        Main.Phoenix_Organiser_Name_TextBox.Text = organiserName
        Main.Phoenix_Organiser_Create_Button.PerformClick()
        ' Single throws if no organiser, or more than one, has this name.
        Return Organiser(organiserName)
    End Function

    <Fact>
    Public Sub CreatedOrganiserComesBackAfterRestartWithItsItemsSizeAndPosition()
        Dim work As PhoenixOrganiserForm = Create("Work")
        Raise(work, "ListView1_DragDrop", FileDrop(Dropped))
        work.Bounds = New Rectangle(40, 50, 320, 200)
        Main.SaveSettingsSub()
        ' Closing before the restart makes the new main window rebuild Work from config.txt alone;
        ' a leftover one would also make Organiser's Single throw.
        CloseOrganisers()

        StartMainWindow()

        work = Organiser("Work")
        Assert.Equal(New Rectangle(40, 50, 320, 200), work.Bounds)
        ' Opacity is 1 because ShowOrganiser sets the visible flag before the restored organiser
        ' loads.
        Assert.Equal(1.0, work.Opacity)
        Assert.Equal(Path.GetFileName(Dropped), work.ListView1.Items(0).Text)
        Assert.Equal(Dropped, work.ListView1.Items(0).Tag)
    End Sub

    <Fact>
    Public Sub EmptyOrTakenNameCreatesNothing()
        Create("Work")
        ' The second click is refused because the name is taken, and Organiser returns the
        ' existing window.
        Create("Work")
        Main.Phoenix_Organiser_Name_TextBox.Text = ""
        Main.Phoenix_Organiser_Create_Button.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of PhoenixOrganiserForm)())
    End Sub

    <Fact>
    Public Sub DroppedFileIsAddedAndSaved()
        Dim work As PhoenixOrganiserForm = Create("Work")
        Raise(work, "ListView1_DragDrop", FileDrop(Dropped))
        Assert.Equal(Path.GetFileName(Dropped), work.ListView1.Items(0).ImageKey)
        ' A drop is saved at once as Name##Index##Text##Path.
        Assert.Contains("PhoenixOrganiserList=Work##0##" & Path.GetFileName(Dropped) & "##" & Dropped, ConfigLines())
    End Sub

    <Fact>
    Public Sub RemoveTakesOutTheSelectedItemAndSaves()
        Dim work As PhoenixOrganiserForm = Create("Work")
        ' "/tmp" is shown as "tmp", so after removing the first item only that one remains.
        Raise(work, "ListView1_DragDrop", FileDrop(Dropped, "/tmp"))
        work.ListView1.Items(0).Selected = True
        work.Remove_ToolStripMenuItem.PerformClick()
        Assert.Equal("tmp", work.ListView1.Items.Cast(Of ListViewItem).Single().Text)
        ' No saved line mentions the removed path, so the removal was saved too.
        Assert.DoesNotContain(ConfigLines(), Function(line) line.Contains(Dropped))
    End Sub

    <Fact>
    Public Sub CollapseAndResizeMenusToggle()
        Dim work As PhoenixOrganiserForm = Create("Work")
        work.Collapse_ToolStripMenuItem.PerformClick()
        ' Collapsing leaves 20 pixels, and expanding again restores 260.
        Assert.Equal(20, work.Height)
        Assert.Equal("Uncollapse Organiser", work.Collapse_ToolStripMenuItem.Text)
        work.Collapse_ToolStripMenuItem.PerformClick()
        Assert.Equal(260, work.Height)
        Assert.Equal("Collapse Organiser", work.Collapse_ToolStripMenuItem.Text)

        work.Resize_ToolStripMenuItem.PerformClick()
        Assert.True(work.Resize_Form_Label.Visible)
        Assert.True(work.Resize_ToolStripMenuItem.Checked)
        work.Resize_ToolStripMenuItem.PerformClick()
        Assert.False(work.Resize_Form_Label.Visible)
    End Sub

    <Fact>
    Public Sub ResizeGripFollowsTheCursorAsItMovesWithTheForm()
        Dim work As PhoenixOrganiserForm = Create("Work")
        work.Resize_ToolStripMenuItem.PerformClick()
        Dim start As Size = work.Size
        ' The press is at (10,5) in the grip's own coordinates.
        Raise(work, "Resize_Form_Label_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
        ' The first move is 30 right and 10 down from the press.
        Raise(work, "Resize_Form_Label_MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 15, 0))
        ' The cursor stays put while the grip, docked to the bottom, has come down 10 under it.
        Raise(work, "Resize_Form_Label_MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 5, 0))
        ' The net growth equals the first move only, because the second move puts the cursor back
        ' at the press point relative to the grip.
        Assert.Equal(start + New Size(30, 10), work.Size)
    End Sub

    <Fact>
    Public Sub PageOptionsApplyAtLoad()
        ' The options are set before Create because the organiser applies them at load.
        Main.Phoenix_Organiser_Transparency_TrackBar.Value = 50
        Main.Phoenix_Organiser_Font_Color_ComboBox.Text = "Red"
        Main.Phoenix_Organiser_Background_Color_ComboBox.Text = "Blue"
        Main.Phoenix_Organiser_Hide_Titles_CheckBox.Checked = True
        Main.Phoenix_Organiser_Move_Main_Titles_CheckBox.Checked = True
        Main.Phoenix_Organiser_Hide_Scrollbars_CheckBox.Checked = True
        Main.Phoenix_Organiser_Square_Corners_CheckBox.Checked = True
        Dim work As PhoenixOrganiserForm = Create("Work")
        ' A transparency of 50 becomes an opacity of 0.5.
        Assert.Equal(0.5, work.Opacity)
        Assert.Equal(Color.Red, work.ListView1.ForeColor)
        Assert.Equal(Color.Blue, work.ListView1.BackColor)
        Assert.Equal("", work.Top_Title_Bar_Label.Text)
        ' Moving the titles docks the title bar at the bottom and the grip at the top.
        Assert.Equal(DockStyle.Bottom, work.Top_Title_Bar_Label.Dock)
        Assert.Equal(DockStyle.Top, work.Resize_Form_Label.Dock)
        Assert.False(work.ListView1.Scrollable)
        ' Square corners leave Region unset, while the default organiser gets a Region that cuts
        ' its corners.
        Assert.Null(work.Region)
    End Sub

    <Fact>
    Public Sub DefaultOrganiserHasItsTitleAndCutCorners()
        Dim work As PhoenixOrganiserForm = Create("Work")
        Assert.Equal("Work", work.Top_Title_Bar_Label.Text)
        Assert.Equal(Color.White, work.ListView1.ForeColor)
        Assert.NotNull(work.Region)
    End Sub

    <Fact>
    Public Sub HideDesktopIconsHidesThemAndUncheckedShowsThem()
        Main.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Checked = True
        Create("Work")
        Assert.False(DesktopIconsShown())
        Main.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Checked = False
        Create("Games")
        Assert.True(DesktopIconsShown())
    End Sub

    <Fact>
    Public Sub WithUnfocus2TitleDoubleClickTogglesDesktopIcons()
        ' With this option on, a new organiser hides the desktop icons, and each title
        ' double-click flips them.
        Main.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True
        Dim work As PhoenixOrganiserForm = Create("Work")
        Assert.False(DesktopIconsShown())
        Raise(work, "Top_Title_Bar_Label_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.True(DesktopIconsShown())
        Raise(work, "Top_Title_Bar_Label_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.False(DesktopIconsShown())
    End Sub

    <Fact>
    Public Sub LinesOfAnotherOrganiserOrWithoutANameAddNothing()
        Directory.CreateDirectory(ConfigFolder)
        ' The four lines are another organiser, a name that only begins with "Work", a Work item
        ' with an empty name and one valid Work item; only Notes is loaded.
        File.WriteAllLines(Path.Combine(ConfigFolder, "config.txt"), {
            "PhoenixOrganiserList=Games##0##Chess##/tmp/chess",
            "PhoenixOrganiserList=Work Stuff##0##Plan##/tmp/plan",
            "PhoenixOrganiserList=Work##0####/tmp/nameless",
            "PhoenixOrganiserList=Work##1##Notes##/tmp/notes"})
        Dim work As PhoenixOrganiserForm = Create("Work")
        Assert.Equal("Notes", work.ListView1.Items.Cast(Of ListViewItem).Single().Text)
    End Sub
End Class
