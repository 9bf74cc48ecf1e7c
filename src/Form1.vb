Imports System.IO

''' <summary>
''' Keeps the customizer's main window, where sidebar labels bring one stacked page panel to the
''' front and the page controls, link and widget lists and open organiser windows are saved
''' together. SaveSettingsSub gathers all of that into "name=value" lines and rewrites config.txt
''' whole. It runs when an organiser is created and when the window closes. Form1_Load reads the
''' lines back in file order: "##"-separated records refill the link and widget lists, and any key
''' that names a control is poured into that control through SettingValue. Organiser names found
''' while reading are turned into windows only after every line has been applied.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The settings file that this window writes whole and PhoenixOrganiserForm reads back.
    ''' </summary>
    Private ReadOnly ConfigFolder As String = localappdata & "\ValdaNix\Phoenix Customizer"

    ''' <summary>
    ''' Every page setting: the CheckBoxes, TrackBars, ComboBoxes and PictureBoxes, the background
    ''' colour label and the custom image box.
    ''' </summary>
    Private Iterator Function SettingControls(parent As Control) As IEnumerable(Of Control)
        ' Walks the whole control tree depth first, parent before its children, so settings inside
        ' nested panels are found; this order is also the order in which their lines are written.
        For Each item As Control In parent.Controls
            ' The background colour label and the custom image box are picked out by name because
            ' other Labels and TextBoxes are not settings.
            If TypeOf item Is CheckBox OrElse TypeOf item Is TrackBar OrElse TypeOf item Is ComboBox OrElse TypeOf item Is PictureBox OrElse
               item Is Phoenix_Organiser_Background_Color_Label OrElse item Is Phoenix_Organiser_Custom_Image_TextBox Then
                Yield item
            End If
            For Each child As Control In SettingControls(item)
                Yield child
            Next
        Next
    End Function

    ''' <summary>
    ''' Checked for a CheckBox, Value for a TrackBar, ImageLocation for a PictureBox, else Text.
    ''' </summary>
    Private Property SettingValue(setting As Control) As String
        Get
            ' The Boolean and Integer results are turned into text implicitly, so a ticked box
            ' gives "True" and a TrackBar at 60 gives "60".
            If TypeOf setting Is CheckBox Then Return CType(setting, CheckBox).Checked
            If TypeOf setting Is TrackBar Then Return CType(setting, TrackBar).Value
            If TypeOf setting Is PictureBox Then Return CType(setting, PictureBox).ImageLocation
            Return setting.Text
        End Get
        Set(value As String)
            If TypeOf setting Is CheckBox Then
                ' The saved text is converted back implicitly, so "True" or "False" round-trips;
                ' text that is not a Boolean makes the conversion throw.
                CType(setting, CheckBox).Checked = value
            ElseIf TypeOf setting Is TrackBar Then
                ' "60" becomes 60; a number outside the TrackBar's Minimum to Maximum range makes
                ' the Value setter throw.
                CType(setting, TrackBar).Value = value
            ElseIf TypeOf setting Is PictureBox Then
                CType(setting, PictureBox).ImageLocation = value
            Else
                ' ComboBoxes, the colour label and the custom image box all keep their setting in
                ' Text.
                setting.Text = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Writes config.txt whole, one "name=value" line a setting.
    ''' </summary>
    Public Sub SaveSettingsSub()
        ' Lines go out in a fixed order: control settings, then links, widget items and each open
        ' organiser's records.
        Dim lines As New List(Of String)
        For Each setting As Control In SettingControls(Me)
            ' The control's Name is the key that Form1_Load finds again with Controls.Find, so
            ' renaming a control leaves its saved value unmatched; the value must stay on one
            ' line, though it may contain "=".
            lines.Add(setting.Name & "=" & SettingValue(setting))
        Next
        For Each link As ListViewItem In Phoenix_Links_Shortcut_List_ListView.Items
            Dim position As Point = link.Tag
            ' Fields are joined with "##", for example "PhoenixLink=Home##/home##10##10"; a name
            ' or target that itself contains "##" would shift the fields when read back.
            lines.Add("PhoenixLink=" & link.Text & "##" & link.ToolTipText & "##" & position.X & "##" & position.Y)
        Next
        For Each item As ListViewItem In Phoenix_Widget_ListView1_Example.Items
            lines.Add("PhoenixWidgetItem=" & item.Text & "##" & item.Tag)
        Next
        ' Only organisers open right now are written, and since the file is replaced whole, a
        ' closed organiser's lines are gone after this save.
        For Each organiser As PhoenixOrganiserForm In OpenOrganisers()
            ' The Size line is the one Form1_Load uses to learn that an organiser exists; the
            ' organiser's Name is the key tying its three kinds of line together.
            lines.Add("PhoenixOrganiserSize=" & organiser.Name & "##" & organiser.Width & "##" & organiser.Height)
            lines.Add("PhoenixOrganiserPosition=" & organiser.Name & "##" & organiser.Left & "##" & organiser.Top)
            For Each item As ListViewItem In organiser.ListView1.Items
                lines.Add("PhoenixOrganiserList=" & organiser.Name & "##" & item.Index & "##" & item.Text & "##" & item.Tag)
            Next
        Next
        ' CreateDirectory does nothing when the folder exists, and the first save needs it before
        ' the file can be written.
        Directory.CreateDirectory(ConfigFolder)
        ' WriteAllLines replaces the previous file, so whatever is not collected above is dropped.
        File.WriteAllLines(ConfigFolder & "\config.txt", lines)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(35, 35, 35)
        Main_Sidebar_Panel.BackColor = Color.FromArgb(25, 25, 25)
        Dim organiserNames As New List(Of String)
        If File.Exists(ConfigFolder & "\config.txt") Then
            For Each line As String In File.ReadLines(ConfigFolder & "\config.txt")
                ' The key is everything before the first "=", so "X=a=b" gives key "X" and value
                ' "a=b"; a line with no "=" at all makes the Substring below start past the end
                ' and throw.
                Dim key As String = line.Split("="c)(0)
                Dim value As String = line.Substring(key.Length + 1)
                ' StringSplitOptions.None keeps empty fields, so "Work##0####/tmp/x" gives four
                ' fields with an empty third one.
                Dim fields() As String = value.Split(New String() {"##"}, StringSplitOptions.None)
                Select Case key
                    Case "PhoenixLink"
                        ' The X and Y strings are converted to Integer implicitly, in the order
                        ' SaveSettingsSub wrote them.
                        AddLink(fields(0), fields(1), New Point(fields(2), fields(3)))
                    Case "PhoenixWidgetItem"
                        AddWidgetItem(fields(0), fields(1))
                    Case "PhoenixOrganiserSize"
                        ' Only the Size record collects a name, so each saved organiser is shown
                        ' once.
                        organiserNames.Add(fields(0))
                End Select
                ' Every line goes through this search; record keys such as "PhoenixLink" name no
                ' control and match nothing, while a setting key finds its control at any nesting
                ' depth.
                For Each setting As Control In Controls.Find(key, True)
                    SettingValue(setting) = value
                Next
            Next
        End If
        ' Each organiser reads its own items, size and position from config.txt as it loads.
        For Each organiserName As String In organiserNames
            ' Running after the whole file is read means every page option is already restored
            ' when the organiser loads, and the page-option tests show that an organiser applies
            ' those options at that moment.
            ShowOrganiser(organiserName)
        Next
        Settings_Update_Button.Visible = Not IsMSStoreBuild
        ' An older activation file only brings up the notice; it activates nothing.
        If File.Exists(ConfigFolder & "\activation.txt") Then
            ' The default instance is shown.
            ActivateProForm.Show()
        End If
        ' After the settings are read, so the saved share-usage box decides.
        Analytics.SendEvent("Open")
    End Sub

    Private Function OpenOrganisers() As List(Of PhoenixOrganiserForm)
        ' ToList takes a snapshot, so callers can show or close organisers while going through it.
        Return Application.OpenForms.OfType(Of PhoenixOrganiserForm)().ToList()
    End Function

    ''' <summary>
    ''' An organiser loads with opacity 0 unless OrganiserVisable is "True" when it loads.
    ''' </summary>
    Private Sub ShowOrganiser(organiserName As String)
        ' Load runs inside Show, so the flag has to be set before the organiser is created; both
        ' creation from the page and restoring at start want a visible window.
        OrganiserVisable = "True"
        ' Name is the key used in every config.txt line for this organiser.
        Dim organiser As New PhoenixOrganiserForm With {.Name = organiserName}
        organiser.Show()
    End Sub

    Private Sub Phoenix_Organiser_Create_Button_Click(sender As Object, e As EventArgs) Handles Phoenix_Organiser_Create_Button.Click
        Dim organiserName As String = Phoenix_Organiser_Name_TextBox.Text
        ' Names must be unique because saved lines are matched by name; the comparison is
        ' case-sensitive, so "Work" and "work" can both exist.
        If organiserName = "" OrElse OpenOrganisers().Exists(Function(organiser) organiser.Name = organiserName) Then Exit Sub
        ShowOrganiser(organiserName)
        ' Saving at once puts the new organiser's Size line into config.txt.
        SaveSettingsSub()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveSettingsSub()
    End Sub

    Private Sub Main_Sidebar_Organiser_Label_Click(sender As Object, e As EventArgs) Handles Main_Sidebar_Organiser_Label.Click
        ' BringToFront gives the panel child index 0, which puts it on top of the stacked pages.
        Phoenix_Organiser_Panel.BringToFront()
    End Sub

    Private Sub Main_Sidebar_Widget_Label_Click(sender As Object, e As EventArgs) Handles Main_Sidebar_Widget_Label.Click
        Phoenix_Widget_Panel.BringToFront()
    End Sub

    Private Sub Main_Sidebar_Links_Label_Click(sender As Object, e As EventArgs) Handles Main_Sidebar_Links_Label.Click
        Phoenix_Links_Panel.BringToFront()
    End Sub

    Private Sub Main_Sidebar_Taskbar_Label_Click(sender As Object, e As EventArgs) Handles Main_Sidebar_Taskbar_Label.Click
        Phoenix_Taskbar_Panel.BringToFront()
    End Sub

    ''' <summary>
    ''' Public because the licence notice opens the Settings page through it, with the main window
    ''' shown and activated.
    ''' </summary>
    Public Sub Main_Sidebar_Settings_Label_Click(sender As Object, e As EventArgs) Handles Main_Sidebar_Settings_Label.Click
        ' Show and Activate are needed because this can run while the window is hidden or behind
        ' another.
        Me.Show()
        Me.Activate()
        Settings_Panel.BringToFront()
    End Sub

    Private Sub Phoenix_Organiser_Background_Color_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Phoenix_Organiser_Background_Color_ComboBox.SelectedIndexChanged
        Phoenix_Organiser_Background_Color_Label.Text = Phoenix_Organiser_Background_Color_ComboBox.Text
        ' Color.FromName gives an all-zero colour for a name it does not know.
        Phoenix_Organiser_Background_Color_Label.BackColor = Color.FromName(Phoenix_Organiser_Background_Color_ComboBox.Text)
    End Sub

    ''' <summary>
    ''' One handler serves both picture boxes; sender says which one gets the chosen file, and its
    ''' ImageLocation is saved by SettingValue.
    ''' </summary>
    Private Sub Picture_PictureBox_Click(sender As Object, e As EventArgs) Handles Phoenix_Organiser_Custom_Folder_PictureBox.Click, Phoenix_Widget_Top_Icon_PictureBox_Example.Click
        Dim picker As New OpenFileDialog()
        If picker.ShowDialog() = DialogResult.OK Then
            CType(sender, PictureBox).ImageLocation = picker.FileName
        End If
    End Sub

    Private Sub AddWidgetItem(itemText As String, targetPath As String)
        ' The display name doubles as the image key, and the Tag keeps the full path that
        ' SaveSettingsSub writes.
        Phoenix_Widget_ListView1_Example.Items.Add(New ListViewItem(itemText) With {.ImageKey = itemText, .Tag = targetPath})
    End Sub

    Private Sub Phoenix_Widget_ListView1_Example_DragEnter(sender As Object, e As DragEventArgs) Handles Phoenix_Widget_ListView1_Example.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Without an effect set here, the drop is refused and DragDrop is not raised.
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub Phoenix_Widget_ListView1_Example_DragDrop(sender As Object, e As DragEventArgs) Handles Phoenix_Widget_ListView1_Example.DragDrop
        For Each targetPath As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
            ' A file keeps its name and a folder its last segment, so "/tmp" is shown as "tmp".
            AddWidgetItem(Path.GetFileName(targetPath), targetPath)
        Next
    End Sub

    Private Sub Phoenix_Widget_Open_Button_Click(sender As Object, e As EventArgs) Handles Phoenix_Widget_Open_Button.Click
        ' A new widget is made on each click, so several can be open at once.
        Dim widget As New PhoenixWidgetForm()
        widget.Show()
    End Sub

    ''' <summary>
    ''' The links bar shows each link at the Point in its Tag and starts the target in its
    ''' ToolTipText.
    ''' </summary>
    Private Sub AddLink(linkName As String, target As String, position As Point)
        ' The Point in the Tag is saved as its X and Y fields and rebuilt by Form1_Load.
        Phoenix_Links_Shortcut_List_ListView.Items.Add(New ListViewItem(linkName) With {.ToolTipText = target, .Tag = position})
    End Sub

    Private Sub Phoenix_Links_Add_Button_Click(sender As Object, e As EventArgs) Handles Phoenix_Links_Add_Button.Click
        ' Both a name and a target are required; with either one empty, nothing is added.
        If Phoenix_Links_Name_TextBox.Text = "" OrElse Phoenix_Links_Target_TextBox.Text = "" Then Exit Sub
        ' Each new link sits 100 pixels right of the previous one, so the first is at (10,10) and
        ' the second at (110,10).
        AddLink(Phoenix_Links_Name_TextBox.Text, Phoenix_Links_Target_TextBox.Text, New Point(10 + 100 * Phoenix_Links_Shortcut_List_ListView.Items.Count, 10))
    End Sub

    Private Sub Phoenix_Links_Open_Button_Click(sender As Object, e As EventArgs) Handles Phoenix_Links_Open_Button.Click
        PhoenixLinksForm.Show()
    End Sub

    Private Sub Settings_Update_Button_Click(sender As Object, e As EventArgs) Handles Settings_Update_Button.Click
        UpdatingForm.Show()
    End Sub

    Private Sub Phoenix_Taskbar_Open_Button_Click(sender As Object, e As EventArgs) Handles Phoenix_Taskbar_Open_Button.Click
        PhoenixTaskbarForm.Show()
    End Sub
End Class
