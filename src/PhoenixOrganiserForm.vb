' A desktop organiser window that shows file and folder shortcuts in a list view and launches
' them. On load it takes its look from controls on Form1, then reads lines keyed by its own Name
' from a config text file to restore its items, size and position. Dragging files in, moving it by
' the title label, resizing it with the grip label, collapsing it and removing items each end in a
' call to Form1.SaveSettingsSub. Desktop icons are shown or hidden through Win32 calls on the
' shell's list view, driven by the shared flag PublicOrganiserShowDesktopIcons, which every caller
' sets before calling SetDesktopIconsVisibility.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Class PhoenixOrganiserForm
    ''' <summary>
    ''' Resize-drag state: set on a grip press, read while the mouse moves and cleared on release.
    ''' </summary>
    Private FormResizing As Boolean = False
    Private MousePosStart As Point
    Private InitialFormSize As Size

    ''' <summary>
    ''' Holds "True" or "False" as text; set during Load and read only by the title double-click
    ''' toggle.
    ''' </summary>
    Private IsUnfocus2Enabled As String = "False"
    ' Define the Win32 API function FindWindowEx()
    <DllImport("user32.dll")> _
    Private Shared Function FindWindowEx(ByVal hWndParent As IntPtr, ByVal hWndChildAfter As IntPtr, ByVal lpszClass As String, ByVal lpszWindow As String) As IntPtr
    End Function

    ' Define the Win32 API function ShowWindow()
    <DllImport("user32.dll")> _
    Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    End Function

    ' Define constants for the ShowWindow() function
    Private Const SW_HIDE As Integer = 0
    Private Const SW_SHOW As Integer = 5

    ''' <summary>
    ''' The argument is overwritten by PublicOrganiserShowDesktopIcons, so the shared flag alone
    ''' decides the result; every caller in this form sets that flag to the wanted value just before
    ''' calling.
    ''' </summary>
    Private Sub SetDesktopIconsVisibility(ByVal visible As Boolean)
        ' Modify visible based on PublicOrganiserShowDesktopIcons
        ' Set visible to true if PublicOrganiserShowDesktopIcons is true
        If PublicOrganiserShowDesktopIcons = True Then
            visible = True
        End If

        ' Set visible to false if PublicOrganiserShowDesktopIcons is false
        If PublicOrganiserShowDesktopIcons = False Then
            visible = False
        End If
        ' Walks the shell window chain: the top-level Progman window, its SHELLDLL_DefView child,
        ' then the SysListView32 that draws the desktop icons.
        Dim desktopHandle As IntPtr = FindWindowEx(IntPtr.Zero, IntPtr.Zero, "Progman", Nothing)

        ' Find the desktop listview control
        Dim listViewHandle As IntPtr = FindWindowEx(desktopHandle, IntPtr.Zero, "SHELLDLL_DefView", Nothing)
        listViewHandle = FindWindowEx(listViewHandle, IntPtr.Zero, "SysListView32", Nothing)

        ' Set the visibility of the desktop icons
        If listViewHandle <> IntPtr.Zero Then
            ' Acts only when the whole chain resolved to a list view handle; otherwise the call
            ' does nothing and reports nothing.
            ShowWindow(listViewHandle, If(visible, SW_SHOW, SW_HIDE))
        End If
    End Sub

    ''' <summary>
    ''' Gives the form an eight-sided region with each corner cut diagonally; drawing outside the
    ''' region is clipped and ignores clicks.
    ''' </summary>
    Public Sub SetCutCornerShape(ByVal form As Form, ByVal cornerCut As Integer)
        ' Ensure the cornerCut value is within the form's size
        Dim maxCut As Integer = Math.Min(cornerCut, Math.Min(form.Width, form.Height) \ 4)

        Dim formWidth As Integer = form.Width
        Dim formHeight As Integer = form.Height

        Dim graphicsPath As New GraphicsPath()
        ' Each AddLine joins the end of the previous line to its own start, which draws the
        ' diagonal corner edges between the four straight sides.
        graphicsPath.AddLine(maxCut, 0, formWidth - maxCut, 0)
        graphicsPath.AddLine(formWidth, maxCut, formWidth, formHeight - maxCut)
        graphicsPath.AddLine(formWidth - maxCut, formHeight, maxCut, formHeight)
        graphicsPath.AddLine(0, formHeight - maxCut, 0, maxCut)
        ' CloseFigure adds the last diagonal from (0, maxCut) back to (maxCut, 0).
        graphicsPath.CloseFigure()

        form.Region = New Region(graphicsPath)
    End Sub

    ''' <summary>
    ''' Press position inside the title label, used as the drag anchor.
    ''' </summary>
    Dim startPoint As Point
    Private Sub Top_Title_Bar_Label_MouseDown(sender As Object, e As MouseEventArgs) Handles Top_Title_Bar_Label.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Top_Title_Bar_Label_MouseMove(sender As Object, e As MouseEventArgs) Handles Top_Title_Bar_Label.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The label moves with the form, so e.X minus the anchor is the move since the last
            ' event: pressed at (10, 5) and now at (14, 5) moves the form 4 pixels right, after
            ' which the mouse is back at (10, 5) in label coordinates.
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub PhoenixOrganiserForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Top_Title_Bar_Label.Text = Me.Name
        ' A trackbar value of 75 gives an opacity of 0.75.
        Me.Opacity = Form1.Phoenix_Organiser_Transparency_TrackBar.Value / 100
        ListView1.ForeColor = Color.FromName(Form1.Phoenix_Organiser_Font_Color_ComboBox.Text)
        Top_Title_Bar_Label.ForeColor = Color.FromName(Form1.Phoenix_Organiser_Font_Color_ComboBox.Text)
        ListView1.BackColor = Color.FromName(Form1.Phoenix_Organiser_Background_Color_Label.Text)
        Top_Title_Bar_Label.BackColor = Color.FromName(Form1.Phoenix_Organiser_Background_Color_Label.Text)
        ' An empty path keeps the plain background; a file that fails to load is ignored and
        ' leaves no image.
        If Not Form1.Phoenix_Organiser_Custom_Image_TextBox.Text = "" Then
            ' Set the path and name of the image file
            Dim imagePath As String = Form1.Phoenix_Organiser_Custom_Image_TextBox.Text

            Try
                ' Create a new instance of the Image class
                Dim image As Image = Image.FromFile(imagePath)
                ListView1.BackgroundImage = image
            Catch ex As Exception
                ' Ignore any errors that occur during image loading
            End Try
        End If
        ' The trackbar value sets both sides of the icon size, so 48 gives 48 by 48 icons.
        ImageList1.ImageSize = New Size(Form1.Phoenix_Organiser_Icon_Size_TrackBar.Value, Form1.Phoenix_Organiser_Icon_Size_TrackBar.Value)
        If Form1.Phoenix_Organiser_Position_Bottom_CheckBox.Checked = True Then
            Me.SendToBack()
        End If
        If Form1.Phoenix_Organiser_Hide_Scrollbars_CheckBox.Checked = True Then
            ListView1.Scrollable = False
        End If
        If Form1.Phoenix_Organiser_Hide_Titles_CheckBox.Checked = True Then
            Top_Title_Bar_Label.Text = ""
        End If
        If Form1.Phoenix_Organiser_Move_Main_Titles_CheckBox.Checked = True Then
            ' Swaps docking so the title bar sits at the bottom and the resize grip at the top.
            Top_Title_Bar_Label.Dock = DockStyle.Bottom
            Resize_Form_Label.Dock = DockStyle.Top
        End If
        ' These two checks are complementary, so IsUnfocus2Enabled always starts as "False" and
        ' the icons follow the hide checkbox.
        If Form1.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Checked = True Then
            IsUnfocus2Enabled = "False"
            PublicOrganiserShowDesktopIcons = False
            SetDesktopIconsVisibility(False)
        End If
        If Form1.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Checked = False Then
            IsUnfocus2Enabled = "False"
            PublicOrganiserShowDesktopIcons = True
            SetDesktopIconsVisibility(True)
        End If
        ' Runs last, so when this mode is on it overrides the checks above and always starts with
        ' the icons hidden.
        If Form1.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True Then
            IsUnfocus2Enabled = "True"
            PublicOrganiserShowDesktopIcons = False
            SetDesktopIconsVisibility(False)
        End If
        ' Specify the path to the external text file
        Dim FilePath As String = localappdata & "\ValdaNix\Phoenix Customizer\config.txt"

        ' One Try wraps the whole loop: a missing file loads nothing, and a bad line, such as a
        ' non-numeric size, stops the reading of every line after it while keeping what was
        ' already applied.
        Try
            ' Read each line in the file and process it
            For Each line As String In File.ReadLines(FilePath)

                Dim settingLine As String = line
                ' Process the organiser items stored for this organiser
                Dim pattern As String = "\b" & Regex.Escape("PhoenixOrganiserList=" & Me.Name & "##")
                ' The trailing "##" keeps a name like Org1 from matching Org10; the pattern can
                ' match anywhere in the line.
                If Regex.IsMatch(line, pattern) Then
                    ' Replace the setting name with an empty string
                    settingLine = settingLine.Replace("PhoenixOrganiserList=" & Me.Name, "")

                    ' Split the remaining text into its fields
                    Dim delimiter As String = "##"
                    ' For the line "PhoenixOrganiserList=Org1##1##Notes##C:\Notes.txt" the split
                    ' gives "", "1", "Notes" and "C:\Notes.txt", so index 2 is the label and index
                    ' 3 the target path.
                    Dim fields() As String = settingLine.Split(New String() {delimiter}, StringSplitOptions.None)

                    ' Add the item with its name and target path
                    Dim ListViewItem1 As ListViewItem = Nothing
                    ' Lines with an empty label add no item.
                    If Not fields(2) = "" Then
                        ' The label doubles as the image key, so the icon stored under the same
                        ' key below is the one the item shows.
                        ListViewItem1 = New ListViewItem(fields(2)) With {
                            .ImageKey = fields(2),
                            .Tag = fields(3)
                        }
                        ListView1.Items.Add(ListViewItem1)
                        ' Get the icon for the file
                        Try
                            ' Folders take the icon of the custom folder picture, while files take
                            ' their own associated icon; if extraction fails, the item stays
                            ' without an image.
                            If Directory.Exists(fields(3)) Then
                                Dim folderIcon As Icon = Icon.ExtractAssociatedIcon(Form1.Phoenix_Organiser_Custom_Folder_PictureBox.ImageLocation)
                                ImageList1.Images.Add(fields(2), folderIcon.ToBitmap())
                                ' ToBitmap makes a separate bitmap, so the icon can be disposed
                                ' once the bitmap is in the list.
                                folderIcon.Dispose()
                            Else
                                Dim fileIcon As Icon = Icon.ExtractAssociatedIcon(fields(3))
                                ImageList1.Images.Add(fields(2), fileIcon.ToBitmap())
                                fileIcon.Dispose()
                            End If
                        Catch ex As Exception
                        End Try
                    End If

                End If

                ' Process the size stored for this organiser
                Dim pattern2 As String = "\b" & Regex.Escape("PhoenixOrganiserSize=" & Me.Name & "##")
                If Regex.IsMatch(line, pattern2) Then
                    ' Replace the setting name with an empty string
                    settingLine = settingLine.Replace("PhoenixOrganiserSize=" & Me.Name, "")

                    ' Split the remaining text into its fields
                    Dim delimiter As String = "##"
                    ' For "...##300##260" the parts at indexes 1 and 2 give a 300 by 260 form.
                    Dim parts() As String = settingLine.Split(New String() {delimiter}, StringSplitOptions.None)

                    ' Parse the width and height values
                    Dim width As Integer = Integer.Parse(parts(1))
                    Dim height As Integer = Integer.Parse(parts(2))

                    Dim newSize As New Size(width, height)
                    Me.Size = newSize
                End If

                ' Process the position stored for this organiser
                Dim pattern3 As String = "\b" & Regex.Escape("PhoenixOrganiserPosition=" & Me.Name & "##")
                If Regex.IsMatch(line, pattern3) Then
                    ' Replace the setting name with an empty string
                    settingLine = settingLine.Replace("PhoenixOrganiserPosition=" & Me.Name, "")

                    ' Split the remaining text into its fields
                    Dim delimiter As String = "##"
                    Dim parts() As String = settingLine.Split(New String() {delimiter}, StringSplitOptions.None)

                    ' Parse the X and Y values
                    Dim PositionX As Integer = Integer.Parse(parts(1))
                    Dim PositionY As Integer = Integer.Parse(parts(2))

                    ' Manual start position keeps the stored location from being replaced by
                    ' default placement.
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = New Point(PositionX, PositionY)
                End If
            Next
        Catch ex As Exception
            ' Ignore any errors that occur during file processing

        End Try
        If Form1.Phoenix_Organiser_Square_Corners_CheckBox.Checked = False Then
            ' Runs after the stored size is applied, so the 5-pixel cut fits the restored size.
            SetCutCornerShape(Me, 5) ' Adjust the value as desired
        End If
        ' A form whose height equals the title label is treated as collapsed, so the menu offers
        ' to expand it.
        If Me.Height = Top_Title_Bar_Label.Height Then
            Collapse_ToolStripMenuItem.Text = "Uncollapse Organiser"
        End If
        ' A "False" flag leaves the organiser present but fully transparent.
        If OrganiserVisable = "False" Then
            Me.Opacity = 0
            OrganiserVisable = "False"
        End If
        If OrganiserVisable = "True" Then
            Me.Opacity = Form1.Phoenix_Organiser_Transparency_TrackBar.Value / 100
            ' Both branches leave the shared flag "False", so a later organiser loads transparent
            ' unless the flag is set to "True" again before it loads.
            OrganiserVisable = "False"
        End If
    End Sub


    Private Sub PhoenixOrganiserForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ' Pushes the organiser back under other windows after interactions that could raise it,
        ' when bottom positioning is on.
        If Form1.Phoenix_Organiser_Position_Bottom_CheckBox.Checked = True Then
            Me.SendToBack()
        End If
    End Sub

    Private Sub PhoenixOrganiserForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        If Form1.Phoenix_Organiser_Position_Bottom_CheckBox.Checked = True Then
            Me.SendToBack()
        End If
    End Sub

    Private Sub PhoenixOrganiserForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        If Form1.Phoenix_Organiser_Position_Bottom_CheckBox.Checked = True Then
            Me.SendToBack()
        End If
    End Sub

    Private Sub PhoenixOrganiserForm_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        If Form1.Phoenix_Organiser_Position_Bottom_CheckBox.Checked = True Then
            Me.SendToBack()
        End If
    End Sub

    Private Sub Top_Title_Bar_Label_MouseUp(sender As Object, e As MouseEventArgs) Handles Top_Title_Bar_Label.MouseUp
        ' Saves when a title-bar drag ends, which records the new location.
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Top_Title_Bar_Label_MouseEnter(sender As Object, e As EventArgs) Handles Top_Title_Bar_Label.MouseEnter
        ' Hover fading uses fixed opacities of 0.8 while over and 0.5 after leaving, replacing the
        ' trackbar opacity; the second mode also shows desktop icons only while the pointer is
        ' over the bar.
        If Form1.Phoenix_Organiser_Unfocus_CheckBox.Checked = True Then
            Me.Opacity = 0.8
        End If
        If Form1.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True Then
            Me.Opacity = 0.8
            PublicOrganiserShowDesktopIcons = True
            SetDesktopIconsVisibility(True)
        End If
    End Sub

    Private Sub Top_Title_Bar_Label_MouseLeave(sender As Object, e As EventArgs) Handles Top_Title_Bar_Label.MouseLeave
        If Form1.Phoenix_Organiser_Unfocus_CheckBox.Checked = True Then
            Me.Opacity = 0.5
        End If
        If Form1.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True Then
            Me.Opacity = 0.5
            PublicOrganiserShowDesktopIcons = False
            SetDesktopIconsVisibility(False)
        End If
    End Sub

    Private Sub Top_Title_Bar_Label_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Top_Title_Bar_Label.MouseDoubleClick
        ' Toggles the desktop icons only in the second fade mode; in any other mode a double-click
        ' does nothing.
        If IsUnfocus2Enabled = "True" AndAlso PublicOrganiserShowDesktopIcons = True Then
            PublicOrganiserShowDesktopIcons = False
            SetDesktopIconsVisibility(False)
        Else
            If IsUnfocus2Enabled = "True" AndAlso PublicOrganiserShowDesktopIcons = False Then
                PublicOrganiserShowDesktopIcons = True
                SetDesktopIconsVisibility(True)
            End If
        End If
    End Sub

    Private Sub ListView1_MouseEnter(sender As Object, e As EventArgs) Handles ListView1.MouseEnter
        ' Same hover behaviour as the title bar, so the fade holds while the pointer is over the
        ' list.
        If Form1.Phoenix_Organiser_Unfocus_CheckBox.Checked = True Then
            Me.Opacity = 0.8
        End If
        If Form1.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True Then
            Me.Opacity = 0.8
            PublicOrganiserShowDesktopIcons = True
            SetDesktopIconsVisibility(True)
        End If
    End Sub

    Private Sub ListView1_MouseLeave(sender As Object, e As EventArgs) Handles ListView1.MouseLeave
        If Form1.Phoenix_Organiser_Unfocus_CheckBox.Checked = True Then
            Me.Opacity = 0.5
        End If
        If Form1.Phoenix_Organiser_Unfocus2_CheckBox.Checked = True Then
            Me.Opacity = 0.5
            PublicOrganiserShowDesktopIcons = False
            SetDesktopIconsVisibility(False)
        End If
    End Sub

    Private Sub ListView1_ItemActivate(sender As Object, e As EventArgs) Handles ListView1.ItemActivate
        ' Reads the first selected item; Tag holds the full path saved when the item was created.
        Dim selectedShortcut As ListViewItem = ListView1.SelectedItems(0)
        ' Start the shortcut
        Try
            ' Process.Start hands the path to the shell, so documents open in their associated
            ' program and folders open in a browser window.
            Process.Start(selectedShortcut.Tag)
        Catch ex As Exception
            MsgBox("Failed to start " & selectedShortcut.Tag)
        End Try
        ' Clears the selection so the next activation starts fresh.
        ListView1.SelectedItems.Clear()
        Me.SendToBack()
    End Sub

    Private Sub ListView1_DragEnter(sender As Object, e As DragEventArgs) Handles ListView1.DragEnter
        ' Check if the dragged data contains file or folder paths
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Only file drops are accepted; any other data shows the no-drop cursor.
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
        ' The save runs on every drag entry, before any drop happens.
        Form1.SaveSettingsSub()
    End Sub

    Private Sub ListView1_DragDrop(sender As Object, e As DragEventArgs) Handles ListView1.DragDrop
        Dim droppedPaths As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())

        For Each targetPath As String In droppedPaths
            ' The file or folder name becomes the label and image key: "C:\Tools" gives "Tools".
            Dim fileName As String = Path.GetFileName(targetPath)

            ' Get the icon for the file
            Try
                ' The icon is added before the item so its image key already resolves when the
                ' item appears.
                If Directory.Exists(targetPath) Then
                    Dim folderIcon As Icon = Icon.ExtractAssociatedIcon(Form1.Phoenix_Organiser_Custom_Folder_PictureBox.ImageLocation)
                    ImageList1.Images.Add(fileName, folderIcon.ToBitmap())
                    folderIcon.Dispose()
                Else
                    Dim fileIcon As Icon = Icon.ExtractAssociatedIcon(targetPath)
                    ImageList1.Images.Add(fileName, fileIcon.ToBitmap())
                    fileIcon.Dispose()
                End If
            Catch ex As Exception
            End Try


            ' Add the file or folder to the custom organiser
            Dim item As New ListViewItem(fileName)
            item.ImageKey = fileName
            item.Tag = targetPath
            ListView1.Items.Add(item)
        Next
        ' Saves once after all dropped paths are added.
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Resize_Form_Label_MouseDown(sender As Object, e As MouseEventArgs) Handles Resize_Form_Label.MouseDown
        If e.Button = MouseButtons.Left Then
            FormResizing = True
            ' Screen coordinates are used, and the size at press time is stored as the base for
            ' every later move.
            MousePosStart = Resize_Form_Label.PointToScreen(e.Location)
            InitialFormSize = Me.Size
        End If
    End Sub

    Private Sub Resize_Form_Label_MouseMove(sender As Object, e As MouseEventArgs) Handles Resize_Form_Label.MouseMove
        If FormResizing Then
            ' On the screen, as the grip moves with the form it resizes.
            Dim mousePos As Point = Resize_Form_Label.PointToScreen(e.Location)
            Dim deltaX As Integer = mousePos.X - MousePosStart.X
            Dim deltaY As Integer = mousePos.Y - MousePosStart.Y
            ' Pressed at screen (500, 400) on a 300 by 260 form and now at (530, 390), the form
            ' becomes 330 by 250.
            Me.Size = New Size(InitialFormSize.Width + deltaX, InitialFormSize.Height + deltaY)
        End If
    End Sub

    Private Sub Resize_Form_Label_MouseUp(sender As Object, e As MouseEventArgs) Handles Resize_Form_Label.MouseUp
        FormResizing = False
        ' Ends the resize on any button release and saves the new size.
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Resize_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Resize_ToolStripMenuItem.Click
        ' Shows or hides the resize grip and keeps the menu check mark matching it.
        If Resize_ToolStripMenuItem.Checked = False Then
            Resize_Form_Label.Visible = True
            Resize_ToolStripMenuItem.Checked = True
        Else
            If Resize_ToolStripMenuItem.Checked = True Then
                Resize_Form_Label.Visible = False
                Resize_ToolStripMenuItem.Checked = False
            End If
        End If
    End Sub

    Private Sub Close_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Close_ToolStripMenuItem.Click
        ' Code to handle the "Close Organiser" click event
        Me.Close()
    End Sub

    Private Sub Collapse_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Collapse_ToolStripMenuItem.Click
        ' Code to handle the "Collapse Organiser" click event
        If Collapse_ToolStripMenuItem.Text = "Collapse Organiser" Then
            Me.Height = 20
            Collapse_ToolStripMenuItem.Text = "Uncollapse Organiser"
        Else
            If Collapse_ToolStripMenuItem.Text = "Uncollapse Organiser" Then
                Me.Height = 260
                Collapse_ToolStripMenuItem.Text = "Collapse Organiser"
            End If
        End If
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Remove_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Remove_ToolStripMenuItem.Click
        ' Code to handle the "Remove From Organiser" click event
        Try
            ' Remove the selected shortcuts from the organiser
            Dim selectedShortcut As ListViewItem = ListView1.SelectedItems(0)
            ListView1.Items.Remove(selectedShortcut)
        Catch ex As Exception

        End Try

        Form1.SaveSettingsSub()
    End Sub
End Class
