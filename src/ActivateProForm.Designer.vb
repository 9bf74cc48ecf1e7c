<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivateProForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivateProForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TopBar_Panel = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Main_Title_Bar_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TopBar_Panel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(194, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(408, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Licence Activation Update"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(199, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "We detected an older activation file."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(197, 198)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(476, 110)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "We now use a new licence activation system. Your existing Pro licence is still va" &
    "lid, but you will now need to enter the email address used when purchasing Pro." &
    vbCrLf & "This will only need to be done once."
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button1.Location = New System.Drawing.Point(202, 322)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(232, 65)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Open Activate Pro"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(189, 441)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(352, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "This message is only shown when an older licence file is detected."
        '
        'TopBar_Panel
        '
        Me.TopBar_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TopBar_Panel.Controls.Add(Me.PictureBox2)
        Me.TopBar_Panel.Controls.Add(Me.Main_Title_Bar_Panel_Close_Label)
        Me.TopBar_Panel.Controls.Add(Me.Label6)
        Me.TopBar_Panel.Location = New System.Drawing.Point(-2, -8)
        Me.TopBar_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.TopBar_Panel.Name = "TopBar_Panel"
        Me.TopBar_Panel.Size = New System.Drawing.Size(778, 56)
        Me.TopBar_Panel.TabIndex = 10
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Phoenix_Windows_Customizer.My.Resources.Resources.Phoenix_Customizer_Logo
        Me.PictureBox2.Location = New System.Drawing.Point(12, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'Main_Title_Bar_Panel_Close_Label
        '
        Me.Main_Title_Bar_Panel_Close_Label.AutoSize = True
        Me.Main_Title_Bar_Panel_Close_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Title_Bar_Panel_Close_Label.ForeColor = System.Drawing.Color.Gainsboro
        Me.Main_Title_Bar_Panel_Close_Label.Location = New System.Drawing.Point(659, 21)
        Me.Main_Title_Bar_Panel_Close_Label.Name = "Main_Title_Bar_Panel_Close_Label"
        Me.Main_Title_Bar_Panel_Close_Label.Size = New System.Drawing.Size(20, 21)
        Me.Main_Title_Bar_Panel_Close_Label.TabIndex = 6
        Me.Main_Title_Bar_Panel_Close_Label.Text = "X"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(45, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(242, 25)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Licence Activation Update"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(204, 129)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(82, 5)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(82, 413)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(550, 3)
        Me.Panel2.TabIndex = 12
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.Phoenix_Windows_Customizer.My.Resources.Resources.activation_update_icon
        Me.PictureBox3.Location = New System.Drawing.Point(20, 76)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Phoenix_Windows_Customizer.My.Resources.Resources.info_icon_blue
        Me.PictureBox1.Location = New System.Drawing.Point(158, 436)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'ActivateProForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(689, 481)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TopBar_Panel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ActivateProForm"
        Me.Text = "Licence Activation Update"
        Me.TopBar_Panel.ResumeLayout(False)
        Me.TopBar_Panel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TopBar_Panel As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Main_Title_Bar_Panel_Close_Label As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox3 As PictureBox
End Class
