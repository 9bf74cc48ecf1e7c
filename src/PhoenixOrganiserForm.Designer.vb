<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhoenixOrganiserForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PhoenixOrganiserForm))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Top_Title_Bar_Label = New System.Windows.Forms.Label()
        Me.Top_Title_Bar_Label_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Resize_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Collapse_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Close_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView1_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Remove_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Resize_Form_Label = New System.Windows.Forms.Label()
        Me.Top_Title_Bar_Label_ContextMenuStrip.SuspendLayout()
        Me.ListView1_ContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Top_Title_Bar_Label
        '
        Me.Top_Title_Bar_Label.ContextMenuStrip = Me.Top_Title_Bar_Label_ContextMenuStrip
        Me.Top_Title_Bar_Label.Dock = System.Windows.Forms.DockStyle.Top
        Me.Top_Title_Bar_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Top_Title_Bar_Label.Location = New System.Drawing.Point(0, 0)
        Me.Top_Title_Bar_Label.Name = "Top_Title_Bar_Label"
        Me.Top_Title_Bar_Label.Size = New System.Drawing.Size(304, 20)
        Me.Top_Title_Bar_Label.TabIndex = 1
        Me.Top_Title_Bar_Label.Text = "Organiser Title"
        Me.Top_Title_Bar_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Top_Title_Bar_Label_ContextMenuStrip
        '
        Me.Top_Title_Bar_Label_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Resize_ToolStripMenuItem, Me.Collapse_ToolStripMenuItem, Me.Close_ToolStripMenuItem})
        Me.Top_Title_Bar_Label_ContextMenuStrip.Name = "Top_Title_Bar_Label_ContextMenuStrip"
        Me.Top_Title_Bar_Label_ContextMenuStrip.ShowCheckMargin = True
        Me.Top_Title_Bar_Label_ContextMenuStrip.ShowImageMargin = False
        Me.Top_Title_Bar_Label_ContextMenuStrip.Size = New System.Drawing.Size(174, 70)
        '
        'Resize_ToolStripMenuItem
        '
        Me.Resize_ToolStripMenuItem.Name = "Resize_ToolStripMenuItem"
        Me.Resize_ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Resize_ToolStripMenuItem.Text = "Resize Organiser"
        '
        'Collapse_ToolStripMenuItem
        '
        Me.Collapse_ToolStripMenuItem.Name = "Collapse_ToolStripMenuItem"
        Me.Collapse_ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Collapse_ToolStripMenuItem.Text = "Collapse Organiser"
        '
        'Close_ToolStripMenuItem
        '
        Me.Close_ToolStripMenuItem.Name = "Close_ToolStripMenuItem"
        Me.Close_ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Close_ToolStripMenuItem.Text = "Close Organiser"
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.ContextMenuStrip = Me.ListView1_ContextMenuStrip
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(0, 20)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(304, 241)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView1_ContextMenuStrip
        '
        Me.ListView1_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Remove_ToolStripMenuItem})
        Me.ListView1_ContextMenuStrip.Name = "ListView1_ContextMenuStrip"
        Me.ListView1_ContextMenuStrip.Size = New System.Drawing.Size(203, 26)
        '
        'Remove_ToolStripMenuItem
        '
        Me.Remove_ToolStripMenuItem.Name = "Remove_ToolStripMenuItem"
        Me.Remove_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Remove_ToolStripMenuItem.Text = "Remove From Organiser"
        '
        'Resize_Form_Label
        '
        Me.Resize_Form_Label.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.Resize_Form_Label.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Resize_Form_Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resize_Form_Label.Location = New System.Drawing.Point(0, 241)
        Me.Resize_Form_Label.Name = "Resize_Form_Label"
        Me.Resize_Form_Label.Size = New System.Drawing.Size(304, 20)
        Me.Resize_Form_Label.TabIndex = 3
        Me.Resize_Form_Label.Visible = False
        '
        'PhoenixOrganiserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.Resize_Form_Label)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Top_Title_Bar_Label)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PhoenixOrganiserForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Top_Title_Bar_Label_ContextMenuStrip.ResumeLayout(False)
        Me.ListView1_ContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Top_Title_Bar_Label As Label
    Friend WithEvents ListView1 As ListView
    Friend WithEvents Resize_Form_Label As Label
    Friend WithEvents Top_Title_Bar_Label_ContextMenuStrip As ContextMenuStrip
    Friend WithEvents Resize_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Close_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Collapse_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListView1_ContextMenuStrip As ContextMenuStrip
    Friend WithEvents Remove_ToolStripMenuItem As ToolStripMenuItem
End Class
