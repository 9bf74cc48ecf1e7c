<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrashReporterForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CrashReporterForm))
        Me.Main_Top_Titlebar_Panel = New System.Windows.Forms.Panel()
        Me.Main_Top_Titlebar_Minimise_Label = New System.Windows.Forms.Label()
        Me.Main_Top_Titlebar_Close_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Report_Crash_Button = New System.Windows.Forms.Button()
        Me.Error_Message_TextBox = New System.Windows.Forms.TextBox()
        Me.Restart_Button = New System.Windows.Forms.Button()
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Report_Crash_Button_Label = New System.Windows.Forms.Label()
        Me.Main_Top_Titlebar_Panel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Main_Top_Titlebar_Panel
        '
        Me.Main_Top_Titlebar_Panel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Main_Top_Titlebar_Panel.Controls.Add(Me.Main_Top_Titlebar_Minimise_Label)
        Me.Main_Top_Titlebar_Panel.Controls.Add(Me.Main_Top_Titlebar_Close_Label)
        Me.Main_Top_Titlebar_Panel.Controls.Add(Me.Label7)
        Me.Main_Top_Titlebar_Panel.Location = New System.Drawing.Point(-18, -8)
        Me.Main_Top_Titlebar_Panel.Name = "Main_Top_Titlebar_Panel"
        Me.Main_Top_Titlebar_Panel.Size = New System.Drawing.Size(636, 35)
        Me.Main_Top_Titlebar_Panel.TabIndex = 28
        '
        'Main_Top_Titlebar_Minimise_Label
        '
        Me.Main_Top_Titlebar_Minimise_Label.AutoSize = True
        Me.Main_Top_Titlebar_Minimise_Label.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Top_Titlebar_Minimise_Label.Location = New System.Drawing.Point(584, 14)
        Me.Main_Top_Titlebar_Minimise_Label.Name = "Main_Top_Titlebar_Minimise_Label"
        Me.Main_Top_Titlebar_Minimise_Label.Size = New System.Drawing.Size(17, 15)
        Me.Main_Top_Titlebar_Minimise_Label.TabIndex = 2
        Me.Main_Top_Titlebar_Minimise_Label.Text = "--"
        Me.Main_Top_Titlebar_Minimise_Label.Visible = False
        '
        'Main_Top_Titlebar_Close_Label
        '
        Me.Main_Top_Titlebar_Close_Label.AutoSize = True
        Me.Main_Top_Titlebar_Close_Label.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Top_Titlebar_Close_Label.Location = New System.Drawing.Point(607, 14)
        Me.Main_Top_Titlebar_Close_Label.Name = "Main_Top_Titlebar_Close_Label"
        Me.Main_Top_Titlebar_Close_Label.Size = New System.Drawing.Size(15, 15)
        Me.Main_Top_Titlebar_Close_Label.TabIndex = 1
        Me.Main_Top_Titlebar_Close_Label.Text = "X"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Location = New System.Drawing.Point(25, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(233, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Phoenix Customizer - Crash Reporter"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(52, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'Report_Crash_Button
        '
        Me.Report_Crash_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Report_Crash_Button.Location = New System.Drawing.Point(397, 277)
        Me.Report_Crash_Button.Name = "Report_Crash_Button"
        Me.Report_Crash_Button.Size = New System.Drawing.Size(140, 26)
        Me.Report_Crash_Button.TabIndex = 26
        Me.Report_Crash_Button.Text = "Copy Error / Report Crash"
        Me.Report_Crash_Button.UseVisualStyleBackColor = True
        '
        'Error_Message_TextBox
        '
        Me.Error_Message_TextBox.ForeColor = System.Drawing.Color.White
        Me.Error_Message_TextBox.Location = New System.Drawing.Point(70, 183)
        Me.Error_Message_TextBox.Multiline = True
        Me.Error_Message_TextBox.Name = "Error_Message_TextBox"
        Me.Error_Message_TextBox.Size = New System.Drawing.Size(467, 88)
        Me.Error_Message_TextBox.TabIndex = 25
        '
        'Restart_Button
        '
        Me.Restart_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Restart_Button.Location = New System.Drawing.Point(319, 322)
        Me.Restart_Button.Name = "Restart_Button"
        Me.Restart_Button.Size = New System.Drawing.Size(180, 68)
        Me.Restart_Button.TabIndex = 24
        Me.Restart_Button.Text = "Restart Phoenix Customizer"
        Me.Restart_Button.UseVisualStyleBackColor = True
        '
        'Close_Button
        '
        Me.Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_Button.Location = New System.Drawing.Point(103, 322)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(180, 68)
        Me.Close_Button.TabIndex = 23
        Me.Close_Button.Text = "Close Phoenix Customizer"
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(600, 17)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "If you enjoy using the program and want to help then you can copy the error below" &
    " and send it to us."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(549, 37)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Phoenix Customizer has just decided to crash"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(118, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 37)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Ah. Sorry about this."
        '
        'Report_Crash_Button_Label
        '
        Me.Report_Crash_Button_Label.AutoSize = True
        Me.Report_Crash_Button_Label.Location = New System.Drawing.Point(354, 306)
        Me.Report_Crash_Button_Label.Name = "Report_Crash_Button_Label"
        Me.Report_Crash_Button_Label.Size = New System.Drawing.Size(183, 13)
        Me.Report_Crash_Button_Label.TabIndex = 29
        Me.Report_Crash_Button_Label.Text = "Error message copied to clipboard"
        Me.Report_Crash_Button_Label.Visible = False
        '
        'CrashReporterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(611, 400)
        Me.Controls.Add(Me.Report_Crash_Button_Label)
        Me.Controls.Add(Me.Main_Top_Titlebar_Panel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Report_Crash_Button)
        Me.Controls.Add(Me.Error_Message_TextBox)
        Me.Controls.Add(Me.Restart_Button)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CrashReporterForm"
        Me.Text = "CrashReporterForm"
        Me.Main_Top_Titlebar_Panel.ResumeLayout(False)
        Me.Main_Top_Titlebar_Panel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Main_Top_Titlebar_Panel As Panel
    Friend WithEvents Main_Top_Titlebar_Minimise_Label As Label
    Friend WithEvents Main_Top_Titlebar_Close_Label As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Report_Crash_Button As Button
    Friend WithEvents Error_Message_TextBox As TextBox
    Friend WithEvents Restart_Button As Button
    Friend WithEvents Close_Button As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Report_Crash_Button_Label As Label
End Class
