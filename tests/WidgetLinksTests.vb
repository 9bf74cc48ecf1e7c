''' <summary>
''' Checks the Widget and Links pages. A widget window is built from the page's example list, icon,
''' size and colour, and its icon double-click collapses and expands it. Widget items and links
''' survive a close and a new load through config.txt. The links bar draws one label per link and
''' starts a link's target when the label is clicked. Each test works in a random scratch folder
''' under the temp path, which Dispose deletes along with every open widget.
''' </summary>
Public Class WidgetLinksTests
    Implements IDisposable

    Private Main As Form1
    ''' <summary>
    ''' GetRandomFileName gives only a name; the constructor creates the folder.
    ''' </summary>
    Private ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        FreshConfig()
        Directory.CreateDirectory(Scratch)
        Main = StartMainWindow()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each widget As PhoenixWidgetForm In Application.OpenForms.OfType(Of PhoenixWidgetForm)().ToList()
            widget.Dispose()
        Next
        MyProject.Forms.PhoenixLinksForm = Nothing
        MyProject.Forms.Form1 = Nothing
        Directory.Delete(Scratch, True)
    End Sub

    <Fact>
    Public Sub WidgetTakesThePageAndItsDoubleClickCollapsesAndExpandsIt()
        Dim icon As String = Path.Combine(Scratch, "icon.png")
        ' A real 8x8 image is saved so the icon path points to a loadable picture.
        Using picture As New Bitmap(8, 8)
            picture.Save(icon)
        End Using
        Main.Phoenix_Widget_Top_Icon_PictureBox_Example.ImageLocation = icon
        ' One file and one folder are dropped; the folder's last name segment becomes the item
        ' text.
        Raise(Main, "Phoenix_Widget_ListView1_Example_DragDrop", FileDrop(icon, Scratch))
        Main.Phoenix_Widget_Size_TrackBar1.Value = 200
        Main.Phoenix_Widget_Size_TrackBar2.Value = 400
        Main.Phoenix_Widget_Font_Color_ComboBox.Text = "Yellow"
        Main.Phoenix_Widget_Open_Button.PerformClick()

        Dim widget As PhoenixWidgetForm = Application.OpenForms.OfType(Of PhoenixWidgetForm)().Single()
        Assert.Equal({"icon.png", Path.GetFileName(Scratch)}, widget.ListView1.Items.Cast(Of ListViewItem).Select(Function(item) item.Text))
        Assert.Equal(Scratch, widget.ListView1.Items(1).Tag)
        Assert.Equal(icon, widget.Top_Icon_PictureBox.ImageLocation)
        ' Each size value gains 20, so 200 and 400 become 220 by 420.
        Assert.Equal(New Size(220, 420), widget.Size)
        Assert.Equal(Color.Yellow, widget.ListView1.ForeColor)

        ' A double-click shrinks the widget to 64 by 64 and hides the list; a second one restores
        ' both.
        Raise(widget, "Top_Icon_PictureBox_DoubleClick", EventArgs.Empty)
        Assert.Equal(New Size(64, 64), widget.Size)
        Assert.False(widget.ListView1.Visible)
        Raise(widget, "Top_Icon_PictureBox_DoubleClick", EventArgs.Empty)
        Assert.Equal(New Size(220, 420), widget.Size)
        Assert.True(widget.ListView1.Visible)
    End Sub

    <Fact>
    Public Sub WidgetItemIsKeptAcrossARestart()
        Raise(Main, "Phoenix_Widget_ListView1_Example_DragDrop", FileDrop(Scratch))
        ' Close raises FormClosing, which saves, unlike StartMainWindow, which drops the window
        ' unsaved.
        Main.Close()
        Main = StartMainWindow()
        Dim item As ListViewItem = Main.Phoenix_Widget_ListView1_Example.Items.Cast(Of ListViewItem).Single()
        Assert.Equal(Path.GetFileName(Scratch), item.Text)
        ' The image key is the same as the displayed name.
        Assert.Equal(Path.GetFileName(Scratch), item.ImageKey)
        Assert.Equal(Scratch, item.Tag)
    End Sub

    ''' <summary>
    ''' Links are added through the page's text boxes and Add button, so the empty-field check
    ''' applies.
    ''' </summary>
    Private Sub AddLink(linkName As String, target As String)
        Main.Phoenix_Links_Name_TextBox.Text = linkName
        Main.Phoenix_Links_Target_TextBox.Text = target
        Main.Phoenix_Links_Add_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub LinksBarShowsEachLinkByNameAtItsStoredPosition()
        AddLink("Home", "/home")
        AddLink("Mail", "/var/mail")
        Main.Close()
        Main = StartMainWindow()
        Main.Phoenix_Links_Open_Button.PerformClick()
        Dim labels = MyProject.Forms.PhoenixLinksForm.Panel1.Controls.Cast(Of Label)()
        Assert.Equal({"Home", "Mail"}, labels.Select(Function(label) label.Text))
        Assert.Equal({"Home", "Mail"}, labels.Select(Function(label) label.Name))
        ' The positions follow 10 + 100 times the number of links already in the list.
        Assert.Equal({New Point(10, 10), New Point(110, 10)}, labels.Select(Function(label) label.Location))
        ' The label's Tag holds the link's target.
        Assert.Equal("/var/mail", labels.Last().Tag)
    End Sub

    <Fact>
    Public Sub ClickingALinkStartsItsTarget()
        Dim script As String = Path.Combine(Scratch, "start.sh")
        ' The script only creates a marker file; chmod makes it executable so it can be started.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch " & Path.Combine(Scratch, "started") & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        AddLink("Start", script)
        Main.Phoenix_Links_Open_Button.PerformClick()
        Dim label As Label = MyProject.Forms.PhoenixLinksForm.Panel1.Controls.Cast(Of Label)().Single()
        ' The label is passed as sender because the handler takes the target from the clicked
        ' label.
        Raise(MyProject.Forms.PhoenixLinksForm, "Label_MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), label)
        Dim waited As Integer = 0
        ' Starting a process returns before it finishes, so the marker is polled for up to five
        ' seconds.
        While Not File.Exists(Path.Combine(Scratch, "started")) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.True(File.Exists(Path.Combine(Scratch, "started")))
    End Sub

    <Fact>
    Public Sub LinkWithoutANameOrTargetIsNotAdded()
        AddLink("", "/home")
        AddLink("Home", "")
        ' Neither a link missing its name nor one missing its target is added.
        Assert.Empty(Main.Phoenix_Links_Shortcut_List_ListView.Items)
    End Sub
End Class
