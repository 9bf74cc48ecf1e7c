<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdatingForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdatingForm))
        Me.Phoenix_Run_Auto_Update_Label = New System.Windows.Forms.Label()
        Me.Update_Message_Label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Close_Label = New System.Windows.Forms.Label()
        Me.Update_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Offline_Update_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Phoenix_Run_Auto_Update_Label
        '
        Me.Phoenix_Run_Auto_Update_Label.AutoSize = True
        Me.Phoenix_Run_Auto_Update_Label.Location = New System.Drawing.Point(448, 204)
        Me.Phoenix_Run_Auto_Update_Label.Name = "Phoenix_Run_Auto_Update_Label"
        Me.Phoenix_Run_Auto_Update_Label.Size = New System.Drawing.Size(39, 13)
        Me.Phoenix_Run_Auto_Update_Label.TabIndex = 5
        Me.Phoenix_Run_Auto_Update_Label.Text = "Label3"
        Me.Phoenix_Run_Auto_Update_Label.Visible = False
        '
        'Update_Message_Label
        '
        Me.Update_Message_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_Message_Label.Location = New System.Drawing.Point(12, 80)
        Me.Update_Message_Label.Name = "Update_Message_Label"
        Me.Update_Message_Label.Size = New System.Drawing.Size(476, 112)
        Me.Update_Message_Label.TabIndex = 4
        Me.Update_Message_Label.Text = "An update is being installed so Phoenix Customizer will start in a moment."
        Me.Update_Message_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(164, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Phoenix Customizer Update"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Close_Label)
        Me.Panel1.Location = New System.Drawing.Point(-14, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 49)
        Me.Panel1.TabIndex = 3
        '
        'Close_Label
        '
        Me.Close_Label.AutoSize = True
        Me.Close_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Label.Location = New System.Drawing.Point(479, 16)
        Me.Close_Label.Name = "Close_Label"
        Me.Close_Label.Size = New System.Drawing.Size(23, 25)
        Me.Close_Label.TabIndex = 1
        Me.Close_Label.Text = "X"
        '
        'Update_Timer
        '
        Me.Update_Timer.Interval = 2000
        '
        'Offline_Update_Timer
        '
        Me.Offline_Update_Timer.Interval = 8000
        '
        'UpdatingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(500, 220)
        Me.Controls.Add(Me.Phoenix_Run_Auto_Update_Label)
        Me.Controls.Add(Me.Update_Message_Label)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdatingForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Phoenix_Run_Auto_Update_Label As Label
    Friend WithEvents Update_Message_Label As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Close_Label As Label
    Friend WithEvents Update_Timer As Timer
    Friend WithEvents Offline_Update_Timer As Timer
End Class
