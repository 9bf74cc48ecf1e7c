' Builds a start-menu style launcher from shortcut files and places it next to the Phoenix
' taskbar. On load it recursively collects every .lnk file under the all-users and current-user
' Start Menu Programs folders into ListView1, showing each name without its extension and keeping
' the full path in the item's Tag. It then offsets its own location from PhoenixTaskbarForm
' according to the position text chosen in Form1's combo box. Activating an item starts the path
' in its Tag, and typing in the search box greys out non-matching items instead of removing them.
Imports System.IO

Public Class PhoenixMenuForm


    Private Sub PhoenixMenuForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(35, 35, 35)
        Me.ListView1.BackColor = Color.FromArgb(35, 35, 35)
        Me.ListView1_Search_TextBox.BackColor = Color.FromArgb(35, 35, 35)

        ' Define the start menu directories
        Dim allUsersStartMenu As String = "C:\ProgramData\Microsoft\Windows\Start Menu\Programs"
        Dim currentUserStartMenu As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), "Programs")

        ' List files from the All Users Start Menu
        If Directory.Exists(allUsersStartMenu) Then
            Dim allUserFiles As String() = Directory.GetFiles(allUsersStartMenu, "*.lnk", SearchOption.AllDirectories)
            For Each file As String In allUserFiles
                Dim appName As String = Path.GetFileNameWithoutExtension(file)
                Dim item As New ListViewItem(appName)
                ' The full shortcut path kept here is what ListView1_ItemActivate passes to
                ' Process.Start.
                item.Tag = file
                Me.ListView1.Items.Add(item)
            Next
        End If

        ' List files from the Current User's Start Menu
        If Directory.Exists(currentUserStartMenu) Then
            ' A shortcut found in both folders is added twice, once per folder.
            Dim currentUserFiles As String() = Directory.GetFiles(currentUserStartMenu, "*.lnk", SearchOption.AllDirectories)
            For Each file As String In currentUserFiles
                Dim appName As String = Path.GetFileNameWithoutExtension(file)
                Dim item As New ListViewItem(appName)
                item.Tag = file
                Me.ListView1.Items.Add(item)
            Next
        End If


        ' The offsets are fixed pixel amounts: with the taskbar at Y=1000 and "Screen Bottom", the
        ' menu's top lands at 580, above the taskbar. If the text matches none of the four
        ' options, the location is left unchanged.
        If Form1.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Bottom" Then
            Dim newX As Integer = PhoenixTaskbarForm.Location.X
            Dim newY As Integer = PhoenixTaskbarForm.Location.Y - 420
            Me.Location = New Point(newX, newY)
        End If
        If Form1.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Top" Then
            Dim newX As Integer = PhoenixTaskbarForm.Location.X
            Dim newY As Integer = PhoenixTaskbarForm.Location.Y + 80
            Me.Location = New Point(newX, newY)
        End If


        If Form1.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Left" Then
            Dim newX As Integer = PhoenixTaskbarForm.Location.X + 110
            Dim newY As Integer = PhoenixTaskbarForm.Location.Y
            Me.Location = New Point(newX, newY)
        End If

        If Form1.Phoenix_Taskbar_Position_ComboBox1.Text = "Screen Right" Then
            Dim newX As Integer = PhoenixTaskbarForm.Location.X - 280
            Dim newY As Integer = PhoenixTaskbarForm.Location.Y
            Me.Location = New Point(newX, newY)
        End If

    End Sub

    Private Sub PhoenixMenuForm_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick


    End Sub
    Private Sub ListView1_ItemActivate(sender As Object, e As EventArgs) Handles ListView1.ItemActivate
        ' Only the first selected item is launched, even when several are activated together.
        Dim selectedItem As ListViewItem = Me.ListView1.SelectedItems(0)

        Try
            ' Start the process linked to the shortcut
            Process.Start(selectedItem.Tag)
        Catch ex As Exception
            MsgBox("Failed to start " & selectedItem.Tag)
        End Try
    End Sub

    Private Sub ListView1_Search_TextBox_TextChanged(sender As Object, e As EventArgs) Handles ListView1_Search_TextBox.TextChanged
        ' After this reset the loop below still runs, but every name contains the empty string, so
        ' all items stay white.
        If ListView1_Search_TextBox.Text = Nothing Then
            For Each item As ListViewItem In ListView1.Items
                item.ForeColor = Color.White
            Next
        End If

        Dim searchTerm As String = ListView1_Search_TextBox.Text.ToLower()

        For Each item As ListViewItem In ListView1.Items
            ' Matching is a case-insensitive substring test, so "note" keeps "Notepad" white.
            item.ForeColor = Color.DarkGray

            ' Check if the Text property contains the searchTerm
            If item.Text.ToLower().Contains(searchTerm) Then
                item.ForeColor = Color.White
            End If
        Next
    End Sub

    Private Sub ListView1_Search_TextBox_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1_Search_TextBox.MouseClick
        ' Clearing the "Search" placeholder raises TextChanged, which turns every item white
        ' again.
        If ListView1_Search_TextBox.Text = "Search" Then
            ListView1_Search_TextBox.Text = Nothing
        End If
    End Sub
End Class
