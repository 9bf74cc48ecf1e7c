<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Main_Sidebar_Panel = New System.Windows.Forms.Panel()
        Me.Main_Sidebar_Organiser_Label = New System.Windows.Forms.Label()
        Me.Main_Sidebar_Widget_Label = New System.Windows.Forms.Label()
        Me.Main_Sidebar_Links_Label = New System.Windows.Forms.Label()
        Me.Main_Sidebar_Taskbar_Label = New System.Windows.Forms.Label()
        Me.Main_Sidebar_Settings_Label = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Panel = New System.Windows.Forms.Panel()
        Me.Phoenix_Widget_Panel = New System.Windows.Forms.Panel()
        Me.Phoenix_Links_Panel = New System.Windows.Forms.Panel()
        Me.Phoenix_Taskbar_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Panel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Phoenix_Organiser_Create_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Transparency_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Icon_Size_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Font_Color_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Background_Color_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Phoenix_Organiser_Background_Color_Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Custom_Image_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Phoenix_Organiser_Custom_Folder_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Phoenix_Organiser_Position_Bottom_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Hide_Titles_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Unfocus_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Unfocus2_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Organiser_Square_Corners_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Phoenix_Widget_ListView1_Example = New System.Windows.Forms.ListView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Phoenix_Widget_Size_TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Phoenix_Widget_Size_TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Phoenix_Widget_Font_Color_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Phoenix_Widget_Unfocus_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Phoenix_Widget_Open_Button = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Phoenix_Links_Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Phoenix_Links_Target_TextBox = New System.Windows.Forms.TextBox()
        Me.Phoenix_Links_Add_Button = New System.Windows.Forms.Button()
        Me.Phoenix_Links_Open_Button = New System.Windows.Forms.Button()
        Me.Phoenix_Links_Shortcut_List_ListView = New System.Windows.Forms.ListView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Phoenix_Taskbar_Position_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Phoenix_Taskbar_Open_Button = New System.Windows.Forms.Button()
        Me.Settings_Share_Usage_Analytics_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Update_Button = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Main_Sidebar_Panel.SuspendLayout()
        Me.Phoenix_Organiser_Panel.SuspendLayout()
        Me.Phoenix_Widget_Panel.SuspendLayout()
        Me.Phoenix_Links_Panel.SuspendLayout()
        Me.Phoenix_Taskbar_Panel.SuspendLayout()
        Me.Settings_Panel.SuspendLayout()
        CType(Me.Phoenix_Organiser_Transparency_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoenix_Organiser_Icon_Size_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoenix_Organiser_Custom_Folder_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoenix_Widget_Top_Icon_PictureBox_Example, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoenix_Widget_Size_TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phoenix_Widget_Size_TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Main_Sidebar_Panel
        '
        Me.Main_Sidebar_Panel.Controls.Add(Me.Main_Sidebar_Settings_Label)
        Me.Main_Sidebar_Panel.Controls.Add(Me.Main_Sidebar_Taskbar_Label)
        Me.Main_Sidebar_Panel.Controls.Add(Me.Main_Sidebar_Links_Label)
        Me.Main_Sidebar_Panel.Controls.Add(Me.Main_Sidebar_Widget_Label)
        Me.Main_Sidebar_Panel.Controls.Add(Me.Main_Sidebar_Organiser_Label)
        Me.Main_Sidebar_Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.Main_Sidebar_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Main_Sidebar_Panel.Name = "Main_Sidebar_Panel"
        Me.Main_Sidebar_Panel.Size = New System.Drawing.Size(150, 480)
        '
        'Main_Sidebar_Organiser_Label
        '
        Me.Main_Sidebar_Organiser_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Main_Sidebar_Organiser_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Sidebar_Organiser_Label.Location = New System.Drawing.Point(0, 20)
        Me.Main_Sidebar_Organiser_Label.Name = "Main_Sidebar_Organiser_Label"
        Me.Main_Sidebar_Organiser_Label.Size = New System.Drawing.Size(150, 40)
        Me.Main_Sidebar_Organiser_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_Sidebar_Organiser_Label.Text = "Organisers"
        '
        'Main_Sidebar_Widget_Label
        '
        Me.Main_Sidebar_Widget_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Main_Sidebar_Widget_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Sidebar_Widget_Label.Location = New System.Drawing.Point(0, 60)
        Me.Main_Sidebar_Widget_Label.Name = "Main_Sidebar_Widget_Label"
        Me.Main_Sidebar_Widget_Label.Size = New System.Drawing.Size(150, 40)
        Me.Main_Sidebar_Widget_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_Sidebar_Widget_Label.Text = "Widget"
        '
        'Main_Sidebar_Links_Label
        '
        Me.Main_Sidebar_Links_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Main_Sidebar_Links_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Sidebar_Links_Label.Location = New System.Drawing.Point(0, 100)
        Me.Main_Sidebar_Links_Label.Name = "Main_Sidebar_Links_Label"
        Me.Main_Sidebar_Links_Label.Size = New System.Drawing.Size(150, 40)
        Me.Main_Sidebar_Links_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_Sidebar_Links_Label.Text = "Links"
        '
        'Main_Sidebar_Taskbar_Label
        '
        Me.Main_Sidebar_Taskbar_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Main_Sidebar_Taskbar_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Sidebar_Taskbar_Label.Location = New System.Drawing.Point(0, 140)
        Me.Main_Sidebar_Taskbar_Label.Name = "Main_Sidebar_Taskbar_Label"
        Me.Main_Sidebar_Taskbar_Label.Size = New System.Drawing.Size(150, 40)
        Me.Main_Sidebar_Taskbar_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_Sidebar_Taskbar_Label.Text = "Taskbar"
        '
        'Main_Sidebar_Settings_Label
        '
        Me.Main_Sidebar_Settings_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Main_Sidebar_Settings_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Sidebar_Settings_Label.Location = New System.Drawing.Point(0, 180)
        Me.Main_Sidebar_Settings_Label.Name = "Main_Sidebar_Settings_Label"
        Me.Main_Sidebar_Settings_Label.Size = New System.Drawing.Size(150, 40)
        Me.Main_Sidebar_Settings_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_Sidebar_Settings_Label.Text = "Settings"
        '
        'Phoenix_Organiser_Panel
        '
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Square_Corners_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Unfocus2_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Unfocus_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Move_Main_Titles_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Hide_Titles_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Position_Bottom_CheckBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Custom_Folder_PictureBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label7)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Custom_Image_TextBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label6)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Background_Color_Label)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Background_Color_ComboBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label5)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Font_Color_ComboBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label4)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Icon_Size_TrackBar)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label3)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Transparency_TrackBar)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label2)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Create_Button)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Phoenix_Organiser_Name_TextBox)
        Me.Phoenix_Organiser_Panel.Controls.Add(Me.Label1)
        Me.Phoenix_Organiser_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phoenix_Organiser_Panel.Location = New System.Drawing.Point(150, 0)
        Me.Phoenix_Organiser_Panel.Name = "Phoenix_Organiser_Panel"
        Me.Phoenix_Organiser_Panel.Size = New System.Drawing.Size(490, 480)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Organiser name"
        '
        'Phoenix_Organiser_Name_TextBox
        '
        Me.Phoenix_Organiser_Name_TextBox.Location = New System.Drawing.Point(140, 15)
        Me.Phoenix_Organiser_Name_TextBox.Name = "Phoenix_Organiser_Name_TextBox"
        Me.Phoenix_Organiser_Name_TextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Phoenix_Organiser_Create_Button
        '
        Me.Phoenix_Organiser_Create_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Phoenix_Organiser_Create_Button.Location = New System.Drawing.Point(350, 13)
        Me.Phoenix_Organiser_Create_Button.Name = "Phoenix_Organiser_Create_Button"
        Me.Phoenix_Organiser_Create_Button.Size = New System.Drawing.Size(120, 25)
        Me.Phoenix_Organiser_Create_Button.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Create_Button.Text = "Create Organiser"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Transparency"
        '
        'Phoenix_Organiser_Transparency_TrackBar
        '
        Me.Phoenix_Organiser_Transparency_TrackBar.Location = New System.Drawing.Point(140, 50)
        Me.Phoenix_Organiser_Transparency_TrackBar.Name = "Phoenix_Organiser_Transparency_TrackBar"
        Me.Phoenix_Organiser_Transparency_TrackBar.Maximum = 100
        Me.Phoenix_Organiser_Transparency_TrackBar.Minimum = 10
        Me.Phoenix_Organiser_Transparency_TrackBar.Size = New System.Drawing.Size(200, 45)
        Me.Phoenix_Organiser_Transparency_TrackBar.TickFrequency = 10
        Me.Phoenix_Organiser_Transparency_TrackBar.Value = 100
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Icon size"
        '
        'Phoenix_Organiser_Icon_Size_TrackBar
        '
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Location = New System.Drawing.Point(140, 100)
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Name = "Phoenix_Organiser_Icon_Size_TrackBar"
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Maximum = 256
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Minimum = 16
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Size = New System.Drawing.Size(200, 45)
        Me.Phoenix_Organiser_Icon_Size_TrackBar.TickFrequency = 16
        Me.Phoenix_Organiser_Icon_Size_TrackBar.Value = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Font colour"
        '
        'Phoenix_Organiser_Font_Color_ComboBox
        '
        Me.Phoenix_Organiser_Font_Color_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Phoenix_Organiser_Font_Color_ComboBox.FormattingEnabled = True
        Me.Phoenix_Organiser_Font_Color_ComboBox.Items.AddRange(New Object() {"White", "Black", "Gray", "Silver", "Red", "Orange", "Yellow", "Green", "Blue", "Purple"})
        Me.Phoenix_Organiser_Font_Color_ComboBox.Location = New System.Drawing.Point(140, 150)
        Me.Phoenix_Organiser_Font_Color_ComboBox.Name = "Phoenix_Organiser_Font_Color_ComboBox"
        Me.Phoenix_Organiser_Font_Color_ComboBox.Size = New System.Drawing.Size(120, 21)
        Me.Phoenix_Organiser_Font_Color_ComboBox.Text = "White"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Background colour"
        '
        'Phoenix_Organiser_Background_Color_ComboBox
        '
        Me.Phoenix_Organiser_Background_Color_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Phoenix_Organiser_Background_Color_ComboBox.FormattingEnabled = True
        Me.Phoenix_Organiser_Background_Color_ComboBox.Items.AddRange(New Object() {"White", "Black", "Gray", "Silver", "Red", "Orange", "Yellow", "Green", "Blue", "Purple"})
        Me.Phoenix_Organiser_Background_Color_ComboBox.Location = New System.Drawing.Point(140, 180)
        Me.Phoenix_Organiser_Background_Color_ComboBox.Name = "Phoenix_Organiser_Background_Color_ComboBox"
        Me.Phoenix_Organiser_Background_Color_ComboBox.Size = New System.Drawing.Size(120, 21)
        '
        'Phoenix_Organiser_Background_Color_Label
        '
        Me.Phoenix_Organiser_Background_Color_Label.BackColor = System.Drawing.Color.Black
        Me.Phoenix_Organiser_Background_Color_Label.Location = New System.Drawing.Point(270, 182)
        Me.Phoenix_Organiser_Background_Color_Label.Name = "Phoenix_Organiser_Background_Color_Label"
        Me.Phoenix_Organiser_Background_Color_Label.Size = New System.Drawing.Size(70, 17)
        Me.Phoenix_Organiser_Background_Color_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Phoenix_Organiser_Background_Color_Label.Text = "Black"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Background image"
        '
        'Phoenix_Organiser_Custom_Image_TextBox
        '
        Me.Phoenix_Organiser_Custom_Image_TextBox.Location = New System.Drawing.Point(140, 210)
        Me.Phoenix_Organiser_Custom_Image_TextBox.Name = "Phoenix_Organiser_Custom_Image_TextBox"
        Me.Phoenix_Organiser_Custom_Image_TextBox.Size = New System.Drawing.Size(330, 20)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Folder icon"
        '
        'Phoenix_Organiser_Custom_Folder_PictureBox
        '
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.Location = New System.Drawing.Point(140, 240)
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.Name = "Phoenix_Organiser_Custom_Folder_PictureBox"
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.Size = New System.Drawing.Size(32, 32)
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Phoenix_Organiser_Custom_Folder_PictureBox.TabStop = False
        '
        'Phoenix_Organiser_Position_Bottom_CheckBox
        '
        Me.Phoenix_Organiser_Position_Bottom_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Position_Bottom_CheckBox.Location = New System.Drawing.Point(20, 290)
        Me.Phoenix_Organiser_Position_Bottom_CheckBox.Name = "Phoenix_Organiser_Position_Bottom_CheckBox"
        Me.Phoenix_Organiser_Position_Bottom_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Position_Bottom_CheckBox.Text = "Keep organisers at the bottom"
        '
        'Phoenix_Organiser_Hide_Scrollbars_CheckBox
        '
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox.Location = New System.Drawing.Point(20, 315)
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox.Name = "Phoenix_Organiser_Hide_Scrollbars_CheckBox"
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Hide_Scrollbars_CheckBox.Text = "Hide scrollbars"
        '
        'Phoenix_Organiser_Hide_Titles_CheckBox
        '
        Me.Phoenix_Organiser_Hide_Titles_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Hide_Titles_CheckBox.Location = New System.Drawing.Point(20, 340)
        Me.Phoenix_Organiser_Hide_Titles_CheckBox.Name = "Phoenix_Organiser_Hide_Titles_CheckBox"
        Me.Phoenix_Organiser_Hide_Titles_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Hide_Titles_CheckBox.Text = "Hide titles"
        '
        'Phoenix_Organiser_Move_Main_Titles_CheckBox
        '
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox.Location = New System.Drawing.Point(20, 365)
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox.Name = "Phoenix_Organiser_Move_Main_Titles_CheckBox"
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Move_Main_Titles_CheckBox.Text = "Move titles to the bottom"
        '
        'Phoenix_Organiser_Hide_Desktop_Icons_CheckBox
        '
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Location = New System.Drawing.Point(280, 290)
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Name = "Phoenix_Organiser_Hide_Desktop_Icons_CheckBox"
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Hide_Desktop_Icons_CheckBox.Text = "Hide desktop icons"
        '
        'Phoenix_Organiser_Unfocus_CheckBox
        '
        Me.Phoenix_Organiser_Unfocus_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Unfocus_CheckBox.Location = New System.Drawing.Point(280, 315)
        Me.Phoenix_Organiser_Unfocus_CheckBox.Name = "Phoenix_Organiser_Unfocus_CheckBox"
        Me.Phoenix_Organiser_Unfocus_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Unfocus_CheckBox.Text = "Fade when not in use"
        '
        'Phoenix_Organiser_Unfocus2_CheckBox
        '
        Me.Phoenix_Organiser_Unfocus2_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Unfocus2_CheckBox.Location = New System.Drawing.Point(280, 340)
        Me.Phoenix_Organiser_Unfocus2_CheckBox.Name = "Phoenix_Organiser_Unfocus2_CheckBox"
        Me.Phoenix_Organiser_Unfocus2_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Unfocus2_CheckBox.Text = "Fade and show desktop icons on hover"
        '
        'Phoenix_Organiser_Square_Corners_CheckBox
        '
        Me.Phoenix_Organiser_Square_Corners_CheckBox.AutoSize = True
        Me.Phoenix_Organiser_Square_Corners_CheckBox.Location = New System.Drawing.Point(280, 365)
        Me.Phoenix_Organiser_Square_Corners_CheckBox.Name = "Phoenix_Organiser_Square_Corners_CheckBox"
        Me.Phoenix_Organiser_Square_Corners_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Organiser_Square_Corners_CheckBox.Text = "Square corners"
        '
        'Phoenix_Widget_Panel
        '
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Open_Button)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Unfocus_CheckBox)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Font_Color_ComboBox)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Label12)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Size_TrackBar2)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Label11)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Size_TrackBar1)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Label10)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_ListView1_Example)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Label9)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Phoenix_Widget_Top_Icon_PictureBox_Example)
        Me.Phoenix_Widget_Panel.Controls.Add(Me.Label8)
        Me.Phoenix_Widget_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phoenix_Widget_Panel.Location = New System.Drawing.Point(150, 0)
        Me.Phoenix_Widget_Panel.Name = "Phoenix_Widget_Panel"
        Me.Phoenix_Widget_Panel.Size = New System.Drawing.Size(490, 480)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Widget icon"
        '
        'Phoenix_Widget_Top_Icon_PictureBox_Example
        '
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.Location = New System.Drawing.Point(140, 15)
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.Name = "Phoenix_Widget_Top_Icon_PictureBox_Example"
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.Size = New System.Drawing.Size(64, 64)
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Phoenix_Widget_Top_Icon_PictureBox_Example.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Widget items (drop files and folders here)"
        '
        'Phoenix_Widget_ListView1_Example
        '
        Me.Phoenix_Widget_ListView1_Example.AllowDrop = True
        Me.Phoenix_Widget_ListView1_Example.HideSelection = False
        Me.Phoenix_Widget_ListView1_Example.Location = New System.Drawing.Point(20, 115)
        Me.Phoenix_Widget_ListView1_Example.Name = "Phoenix_Widget_ListView1_Example"
        Me.Phoenix_Widget_ListView1_Example.Size = New System.Drawing.Size(450, 120)
        Me.Phoenix_Widget_ListView1_Example.UseCompatibleStateImageBehavior = False
        Me.Phoenix_Widget_ListView1_Example.View = System.Windows.Forms.View.List
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 255)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Width"
        '
        'Phoenix_Widget_Size_TrackBar1
        '
        Me.Phoenix_Widget_Size_TrackBar1.Location = New System.Drawing.Point(140, 250)
        Me.Phoenix_Widget_Size_TrackBar1.Name = "Phoenix_Widget_Size_TrackBar1"
        Me.Phoenix_Widget_Size_TrackBar1.Maximum = 400
        Me.Phoenix_Widget_Size_TrackBar1.Minimum = 64
        Me.Phoenix_Widget_Size_TrackBar1.Size = New System.Drawing.Size(200, 45)
        Me.Phoenix_Widget_Size_TrackBar1.TickFrequency = 16
        Me.Phoenix_Widget_Size_TrackBar1.Value = 120
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Height"
        '
        'Phoenix_Widget_Size_TrackBar2
        '
        Me.Phoenix_Widget_Size_TrackBar2.Location = New System.Drawing.Point(140, 300)
        Me.Phoenix_Widget_Size_TrackBar2.Name = "Phoenix_Widget_Size_TrackBar2"
        Me.Phoenix_Widget_Size_TrackBar2.Maximum = 1000
        Me.Phoenix_Widget_Size_TrackBar2.Minimum = 200
        Me.Phoenix_Widget_Size_TrackBar2.Size = New System.Drawing.Size(200, 45)
        Me.Phoenix_Widget_Size_TrackBar2.TickFrequency = 40
        Me.Phoenix_Widget_Size_TrackBar2.Value = 680
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 353)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Font colour"
        '
        'Phoenix_Widget_Font_Color_ComboBox
        '
        Me.Phoenix_Widget_Font_Color_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Phoenix_Widget_Font_Color_ComboBox.FormattingEnabled = True
        Me.Phoenix_Widget_Font_Color_ComboBox.Items.AddRange(New Object() {"White", "Black", "Gray", "Silver", "Red", "Orange", "Yellow", "Green", "Blue", "Purple"})
        Me.Phoenix_Widget_Font_Color_ComboBox.Location = New System.Drawing.Point(140, 350)
        Me.Phoenix_Widget_Font_Color_ComboBox.Name = "Phoenix_Widget_Font_Color_ComboBox"
        Me.Phoenix_Widget_Font_Color_ComboBox.Size = New System.Drawing.Size(120, 21)
        Me.Phoenix_Widget_Font_Color_ComboBox.Text = "White"
        '
        'Phoenix_Widget_Unfocus_CheckBox
        '
        Me.Phoenix_Widget_Unfocus_CheckBox.AutoSize = True
        Me.Phoenix_Widget_Unfocus_CheckBox.Location = New System.Drawing.Point(20, 385)
        Me.Phoenix_Widget_Unfocus_CheckBox.Name = "Phoenix_Widget_Unfocus_CheckBox"
        Me.Phoenix_Widget_Unfocus_CheckBox.UseVisualStyleBackColor = True
        Me.Phoenix_Widget_Unfocus_CheckBox.Text = "Fade when not in use"
        '
        'Phoenix_Widget_Open_Button
        '
        Me.Phoenix_Widget_Open_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Phoenix_Widget_Open_Button.Location = New System.Drawing.Point(20, 415)
        Me.Phoenix_Widget_Open_Button.Name = "Phoenix_Widget_Open_Button"
        Me.Phoenix_Widget_Open_Button.Size = New System.Drawing.Size(120, 25)
        Me.Phoenix_Widget_Open_Button.UseVisualStyleBackColor = True
        Me.Phoenix_Widget_Open_Button.Text = "Open Widget"
        '
        'Phoenix_Links_Panel
        '
        Me.Phoenix_Links_Panel.Controls.Add(Me.Phoenix_Links_Shortcut_List_ListView)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Phoenix_Links_Open_Button)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Phoenix_Links_Add_Button)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Phoenix_Links_Target_TextBox)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Label14)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Phoenix_Links_Name_TextBox)
        Me.Phoenix_Links_Panel.Controls.Add(Me.Label13)
        Me.Phoenix_Links_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phoenix_Links_Panel.Location = New System.Drawing.Point(150, 0)
        Me.Phoenix_Links_Panel.Name = "Phoenix_Links_Panel"
        Me.Phoenix_Links_Panel.Size = New System.Drawing.Size(490, 480)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Link name"
        '
        'Phoenix_Links_Name_TextBox
        '
        Me.Phoenix_Links_Name_TextBox.Location = New System.Drawing.Point(140, 15)
        Me.Phoenix_Links_Name_TextBox.Name = "Phoenix_Links_Name_TextBox"
        Me.Phoenix_Links_Name_TextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Link target"
        '
        'Phoenix_Links_Target_TextBox
        '
        Me.Phoenix_Links_Target_TextBox.Location = New System.Drawing.Point(140, 45)
        Me.Phoenix_Links_Target_TextBox.Name = "Phoenix_Links_Target_TextBox"
        Me.Phoenix_Links_Target_TextBox.Size = New System.Drawing.Size(330, 20)
        '
        'Phoenix_Links_Add_Button
        '
        Me.Phoenix_Links_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Phoenix_Links_Add_Button.Location = New System.Drawing.Point(140, 75)
        Me.Phoenix_Links_Add_Button.Name = "Phoenix_Links_Add_Button"
        Me.Phoenix_Links_Add_Button.Size = New System.Drawing.Size(120, 25)
        Me.Phoenix_Links_Add_Button.UseVisualStyleBackColor = True
        Me.Phoenix_Links_Add_Button.Text = "Add Link"
        '
        'Phoenix_Links_Open_Button
        '
        Me.Phoenix_Links_Open_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Phoenix_Links_Open_Button.Location = New System.Drawing.Point(270, 75)
        Me.Phoenix_Links_Open_Button.Name = "Phoenix_Links_Open_Button"
        Me.Phoenix_Links_Open_Button.Size = New System.Drawing.Size(120, 25)
        Me.Phoenix_Links_Open_Button.UseVisualStyleBackColor = True
        Me.Phoenix_Links_Open_Button.Text = "Open Links Bar"
        '
        'Phoenix_Links_Shortcut_List_ListView
        '
        Me.Phoenix_Links_Shortcut_List_ListView.HideSelection = False
        Me.Phoenix_Links_Shortcut_List_ListView.Location = New System.Drawing.Point(20, 115)
        Me.Phoenix_Links_Shortcut_List_ListView.Name = "Phoenix_Links_Shortcut_List_ListView"
        Me.Phoenix_Links_Shortcut_List_ListView.ShowItemToolTips = True
        Me.Phoenix_Links_Shortcut_List_ListView.Size = New System.Drawing.Size(450, 250)
        Me.Phoenix_Links_Shortcut_List_ListView.UseCompatibleStateImageBehavior = False
        Me.Phoenix_Links_Shortcut_List_ListView.View = System.Windows.Forms.View.List
        '
        'Phoenix_Taskbar_Panel
        '
        Me.Phoenix_Taskbar_Panel.Controls.Add(Me.Phoenix_Taskbar_Open_Button)
        Me.Phoenix_Taskbar_Panel.Controls.Add(Me.Phoenix_Taskbar_Position_ComboBox1)
        Me.Phoenix_Taskbar_Panel.Controls.Add(Me.Label15)
        Me.Phoenix_Taskbar_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phoenix_Taskbar_Panel.Location = New System.Drawing.Point(150, 0)
        Me.Phoenix_Taskbar_Panel.Name = "Phoenix_Taskbar_Panel"
        Me.Phoenix_Taskbar_Panel.Size = New System.Drawing.Size(490, 480)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Taskbar position"
        '
        'Phoenix_Taskbar_Position_ComboBox1
        '
        Me.Phoenix_Taskbar_Position_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Phoenix_Taskbar_Position_ComboBox1.FormattingEnabled = True
        Me.Phoenix_Taskbar_Position_ComboBox1.Items.AddRange(New Object() {"Screen Bottom", "Screen Top", "Screen Left", "Screen Right"})
        Me.Phoenix_Taskbar_Position_ComboBox1.Location = New System.Drawing.Point(140, 15)
        Me.Phoenix_Taskbar_Position_ComboBox1.Name = "Phoenix_Taskbar_Position_ComboBox1"
        Me.Phoenix_Taskbar_Position_ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Bottom"
        '
        'Phoenix_Taskbar_Open_Button
        '
        Me.Phoenix_Taskbar_Open_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Phoenix_Taskbar_Open_Button.Location = New System.Drawing.Point(140, 50)
        Me.Phoenix_Taskbar_Open_Button.Name = "Phoenix_Taskbar_Open_Button"
        Me.Phoenix_Taskbar_Open_Button.Size = New System.Drawing.Size(120, 25)
        Me.Phoenix_Taskbar_Open_Button.UseVisualStyleBackColor = True
        Me.Phoenix_Taskbar_Open_Button.Text = "Open Taskbar"
        '
        'Settings_Panel
        '
        Me.Settings_Panel.Controls.Add(Me.Settings_Update_Button)
        Me.Settings_Panel.Controls.Add(Me.Settings_Share_Usage_Analytics_CheckBox)
        Me.Settings_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Settings_Panel.Location = New System.Drawing.Point(150, 0)
        Me.Settings_Panel.Name = "Settings_Panel"
        Me.Settings_Panel.Size = New System.Drawing.Size(490, 480)
        '
        'Settings_Share_Usage_Analytics_CheckBox
        '
        Me.Settings_Share_Usage_Analytics_CheckBox.AutoSize = True
        Me.Settings_Share_Usage_Analytics_CheckBox.Location = New System.Drawing.Point(20, 18)
        Me.Settings_Share_Usage_Analytics_CheckBox.Name = "Settings_Share_Usage_Analytics_CheckBox"
        Me.Settings_Share_Usage_Analytics_CheckBox.UseVisualStyleBackColor = True
        Me.Settings_Share_Usage_Analytics_CheckBox.Text = "Share usage analytics"
        '
        'Settings_Update_Button
        '
        Me.Settings_Update_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Update_Button.Location = New System.Drawing.Point(20, 50)
        Me.Settings_Update_Button.Name = "Settings_Update_Button"
        Me.Settings_Update_Button.Size = New System.Drawing.Size(120, 25)
        Me.Settings_Update_Button.UseVisualStyleBackColor = True
        Me.Settings_Update_Button.Text = "Update Now"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Phoenix Customizer"
        Me.NotifyIcon1.Visible = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.Phoenix_Organiser_Panel)
        Me.Controls.Add(Me.Phoenix_Widget_Panel)
        Me.Controls.Add(Me.Phoenix_Links_Panel)
        Me.Controls.Add(Me.Phoenix_Taskbar_Panel)
        Me.Controls.Add(Me.Settings_Panel)
        Me.Controls.Add(Me.Main_Sidebar_Panel)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Phoenix Customizer"
        Me.Main_Sidebar_Panel.ResumeLayout(False)
        Me.Phoenix_Organiser_Panel.ResumeLayout(False)
        Me.Phoenix_Organiser_Panel.PerformLayout()
        Me.Phoenix_Widget_Panel.ResumeLayout(False)
        Me.Phoenix_Widget_Panel.PerformLayout()
        Me.Phoenix_Links_Panel.ResumeLayout(False)
        Me.Phoenix_Links_Panel.PerformLayout()
        Me.Phoenix_Taskbar_Panel.ResumeLayout(False)
        Me.Phoenix_Taskbar_Panel.PerformLayout()
        Me.Settings_Panel.ResumeLayout(False)
        Me.Settings_Panel.PerformLayout()
        CType(Me.Phoenix_Organiser_Transparency_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoenix_Organiser_Icon_Size_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoenix_Organiser_Custom_Folder_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoenix_Widget_Top_Icon_PictureBox_Example, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoenix_Widget_Size_TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phoenix_Widget_Size_TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Main_Sidebar_Panel As Panel
    Friend WithEvents Main_Sidebar_Organiser_Label As Label
    Friend WithEvents Main_Sidebar_Widget_Label As Label
    Friend WithEvents Main_Sidebar_Links_Label As Label
    Friend WithEvents Main_Sidebar_Taskbar_Label As Label
    Friend WithEvents Main_Sidebar_Settings_Label As Label
    Friend WithEvents Phoenix_Organiser_Panel As Panel
    Friend WithEvents Phoenix_Widget_Panel As Panel
    Friend WithEvents Phoenix_Links_Panel As Panel
    Friend WithEvents Phoenix_Taskbar_Panel As Panel
    Friend WithEvents Settings_Panel As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Phoenix_Organiser_Name_TextBox As TextBox
    Friend WithEvents Phoenix_Organiser_Create_Button As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Phoenix_Organiser_Transparency_TrackBar As TrackBar
    Friend WithEvents Label3 As Label
    Friend WithEvents Phoenix_Organiser_Icon_Size_TrackBar As TrackBar
    Friend WithEvents Label4 As Label
    Friend WithEvents Phoenix_Organiser_Font_Color_ComboBox As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Phoenix_Organiser_Background_Color_ComboBox As ComboBox
    Friend WithEvents Phoenix_Organiser_Background_Color_Label As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Phoenix_Organiser_Custom_Image_TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Phoenix_Organiser_Custom_Folder_PictureBox As PictureBox
    Friend WithEvents Phoenix_Organiser_Position_Bottom_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Hide_Scrollbars_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Hide_Titles_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Move_Main_Titles_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Hide_Desktop_Icons_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Unfocus_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Unfocus2_CheckBox As CheckBox
    Friend WithEvents Phoenix_Organiser_Square_Corners_CheckBox As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Phoenix_Widget_Top_Icon_PictureBox_Example As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Phoenix_Widget_ListView1_Example As ListView
    Friend WithEvents Label10 As Label
    Friend WithEvents Phoenix_Widget_Size_TrackBar1 As TrackBar
    Friend WithEvents Label11 As Label
    Friend WithEvents Phoenix_Widget_Size_TrackBar2 As TrackBar
    Friend WithEvents Label12 As Label
    Friend WithEvents Phoenix_Widget_Font_Color_ComboBox As ComboBox
    Friend WithEvents Phoenix_Widget_Unfocus_CheckBox As CheckBox
    Friend WithEvents Phoenix_Widget_Open_Button As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Phoenix_Links_Name_TextBox As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Phoenix_Links_Target_TextBox As TextBox
    Friend WithEvents Phoenix_Links_Add_Button As Button
    Friend WithEvents Phoenix_Links_Open_Button As Button
    Friend WithEvents Phoenix_Links_Shortcut_List_ListView As ListView
    Friend WithEvents Label15 As Label
    Friend WithEvents Phoenix_Taskbar_Position_ComboBox1 As ComboBox
    Friend WithEvents Phoenix_Taskbar_Open_Button As Button
    Friend WithEvents Settings_Share_Usage_Analytics_CheckBox As CheckBox
    Friend WithEvents Settings_Update_Button As Button
    Friend WithEvents NotifyIcon1 As NotifyIcon
End Class
