Public Class PhoenixLinksForm

    Private Sub PhoenixLinksForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' One label per entry in Form1's list. The item's ToolTipText goes into the label's Tag,
        ' and a Point stored in the item's Tag sets the label position.
        For Each item As ListViewItem In Form1.Phoenix_Links_Shortcut_List_ListView.Items
            Dim newLabel As New Label()
            newLabel.Name = item.Text
            newLabel.Text = item.Text
            newLabel.Tag = item.ToolTipText
            newLabel.AutoSize = True
            newLabel.ForeColor = Color.WhiteSmoke
            ' item.Tag must be Nothing or a boxed Point; Nothing places the label at (0,0) in the
            ' panel.
            newLabel.Location = If(item.Tag IsNot Nothing, CType(item.Tag, Point), New Point())

            ' Wire the event handlers to the label
            AddHandler newLabel.MouseClick, AddressOf Label_MouseClick
            AddHandler newLabel.MouseDown, AddressOf Label_MouseDown
            AddHandler newLabel.MouseMove, AddressOf Label_MouseMove
            AddHandler newLabel.MouseUp, AddressOf Label_MouseUp

            ' Add the label to the panel
            Panel1.Controls.Add(newLabel)
        Next

    End Sub


    ' Label Click Event
    Private Sub Label_MouseClick(sender As Object, e As MouseEventArgs)
        ' The label's Tag holds the link's target.
        Dim target As String = CType(sender, Label).Tag
        Try
            Process.Start(target)
        Catch ex As Exception
            MsgBox("Failed to start " & target)
        End Try
    End Sub
    ' Drag Label Variables
    Private isDragging As Boolean = False
    Private dragOffset As Point
    Private activeLabel As Label = Nothing  ' Hold reference to the currently dragged label

    ' Start dragging label on MouseDown
    Private Sub Label_MouseDown(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            isDragging = True
            activeLabel = DirectCast(sender, Label)
            ' Calculate the offset to maintain click position during the drag
            dragOffset = New Point(e.X, e.Y)
        End If
    End Sub

    ' Drag label as the mouse moves
    Private Sub Label_MouseMove(sender As Object, e As MouseEventArgs)
        If isDragging AndAlso activeLabel IsNot Nothing Then
            ' Update the position of the active label relative to the offset
            Dim newLocation As Point = activeLabel.Location
            ' e.X and e.Y are relative to the label itself, so add the change from the grab point.
            ' Grabbed at (10,5), cursor now at (14,7): the label shifts by (4,2).
            newLocation.X += (e.X - dragOffset.X)
            newLocation.Y += (e.Y - dragOffset.Y)
            activeLabel.Location = newLocation
        End If
    End Sub

    ' Stop dragging label on MouseUp
    Private Sub Label_MouseUp(sender As Object, e As MouseEventArgs)
        ' Any button release ends the drag, not only the left one.
        isDragging = False
        activeLabel = Nothing
    End Sub


End Class
