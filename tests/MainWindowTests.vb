''' <summary>
''' Checks the main window's behaviour across a save and a fresh load, the defaults without any
''' config.txt, page switching, taskbar placement and the start menu's shortcut list and search
''' dimming. Each test starts from an empty config folder. Dispose drops the default main, taskbar
''' and menu windows and removes the Programs folder made under the working directory.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Public Sub New()
        FreshConfig()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.PhoenixMenuForm = Nothing
        MyProject.Forms.PhoenixTaskbarForm = Nothing
        MyProject.Forms.Form1 = Nothing
        ' Programs is relative to the working directory, where the start menu test creates it.
        If Directory.Exists("Programs") Then Directory.Delete("Programs", True)
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackAfterRestart()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Phoenix_Organiser_Transparency_TrackBar.Value = 60
        main.Phoenix_Organiser_Font_Color_ComboBox.Text = "Red"
        main.Phoenix_Organiser_Background_Color_ComboBox.Text = "Blue"
        main.Phoenix_Organiser_Custom_Image_TextBox.Text = "/tmp/back.png"
        main.Phoenix_Organiser_Hide_Titles_CheckBox.Checked = True
        main.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Left"
        ' The values are saved and then read back by a new main window's load.
        main.SaveSettingsSub()

        main = StartMainWindow()

        Assert.Equal(60, main.Phoenix_Organiser_Transparency_TrackBar.Value)
        Assert.Equal("Red", main.Phoenix_Organiser_Font_Color_ComboBox.Text)
        ' The label is checked because it receives its text from the background colour ComboBox.
        Assert.Equal("Blue", main.Phoenix_Organiser_Background_Color_Label.Text)
        Assert.Equal("/tmp/back.png", main.Phoenix_Organiser_Custom_Image_TextBox.Text)
        Assert.True(main.Phoenix_Organiser_Hide_Titles_CheckBox.Checked)
        ' An unticked box comes back as False, not just left at its default.
        Assert.False(main.Phoenix_Organiser_Square_Corners_CheckBox.Checked)
        Assert.Equal("Screen Left", main.Phoenix_Taskbar_Position_ComboBox1.Text)
    End Sub

    <Fact>
    Public Sub FreshStartKeepsTheDefaults()
        Dim main As Form1 = StartMainWindow()
        ' These are the designer defaults that remain when config.txt is missing.
        Assert.Equal(100, main.Phoenix_Organiser_Transparency_TrackBar.Value)
        Assert.Equal("White", main.Phoenix_Organiser_Font_Color_ComboBox.Text)
        Assert.Equal("Black", main.Phoenix_Organiser_Background_Color_Label.Text)
        Assert.Equal("Screen Bottom", main.Phoenix_Taskbar_Position_ComboBox1.Text)
    End Sub

    <Fact>
    Public Sub SettingsLabelBringsTheSettingsPageToTheFront()
        Dim main As Form1 = MyProject.Forms.Form1
        ' The public handler is called directly; it uses neither argument.
        main.Main_Sidebar_Settings_Label_Click(Nothing, Nothing)
        Assert.True(main.Visible)
        Assert.Equal(0, main.Controls.GetChildIndex(main.Settings_Panel))
    End Sub

    <Theory>
    <InlineData("Screen Top")>
    <InlineData("Screen Right")>
    Public Sub TaskbarLiesOnTheChosenEdge(position As String)
        Dim main As Form1 = StartMainWindow()
        main.Phoenix_Taskbar_Position_ComboBox1.Text = position
        main.Phoenix_Taskbar_Open_Button.PerformClick()
        Dim screenArea As Rectangle = Screen.PrimaryScreen.Bounds
        ' The expected bounds assume the primary screen starts at (0,0): full width and 80 high at
        ' the top, or 110 wide against the right edge.
        Dim expected As Rectangle = If(position = "Screen Top",
            New Rectangle(0, 0, screenArea.Width, 80),
            New Rectangle(screenArea.Width - 110, 0, 110, screenArea.Height))
        Assert.Equal(expected, MyProject.Forms.PhoenixTaskbarForm.Bounds)
    End Sub

    <Fact>
    Public Sub StartMenuListsShortcutsAndDimsNamesThatDoNotMatch()
        ' The folder holds a nested shortcut and a non-shortcut file, to show that subfolders are
        ' searched and only .lnk files are listed.
        Directory.CreateDirectory(Path.Combine("Programs", "Tools"))
        File.WriteAllText(Path.Combine("Programs", "Notepad.lnk"), "")
        File.WriteAllText(Path.Combine("Programs", "Tools", "Calculator.lnk"), "")
        File.WriteAllText(Path.Combine("Programs", "readme.txt"), "")
        StartMainWindow().Phoenix_Taskbar_Open_Button.PerformClick()
        Dim taskbar As PhoenixTaskbarForm = MyProject.Forms.PhoenixTaskbarForm

        taskbar.Start_Button.PerformClick()
        Dim menu As PhoenixMenuForm = MyProject.Forms.PhoenixMenuForm
        Assert.True(menu.Visible)
        ' With the taskbar at the default bottom edge, the menu sits 420 pixels above its top.
        Assert.Equal(New Point(taskbar.Left, taskbar.Top - 420), menu.Location)
        ' Names appear without extension and in sorted order, with readme.txt left out.
        Assert.Equal({"Calculator", "Notepad"}, menu.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))

        menu.ListView1_Search_TextBox.Text = "NOTE"
        ' "NOTE" matches Notepad regardless of case, so Calculator, first after sorting, is dimmed
        ' and Notepad stays white.
        Assert.Equal(Color.DarkGray, menu.ListView1.Items(0).ForeColor)
        Assert.Equal(Color.White, menu.ListView1.Items(1).ForeColor)

        ' A second click on the start button hides the menu again.
        taskbar.Start_Button.PerformClick()
        Assert.False(menu.Visible)
    End Sub
End Class
