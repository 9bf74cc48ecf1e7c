Public Class ActivateProForm

    'startPoint is the old location of the cursor when the mouse is clicked on the window.
    'Then subtracted from this point to get the distance of movement.
    Private startPoint As Point


    ''' <summary>
    ''' The form has no border, so dragging its body or the top bar moves the window. The grab point
    ''' is stored in client coordinates.
    ''' </summary>
    Private Sub ActivateProForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub


    Private Sub ActivateProForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then 'Check which button is being pressed.
            ' Grabbed at (10,5) and now at (15,8), the window moves 5 right and 3 down. The cursor
            ' then sits at the grab point again.
            Me.Location = New Point((Me.Left + (e.X - startPoint.X)), (Me.Top + (e.Y - startPoint.Y))) 'The numbers are distances.
        End If
    End Sub


    ''' <summary>
    ''' Panel coordinates match the panel's own MouseMove, so the offsets cancel the same way.
    ''' </summary>
    Private Sub TopBar_Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TopBar_Panel.MouseDown
        startPoint = e.Location
    End Sub


    Private Sub TopBar_Panel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TopBar_Panel.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point((Me.Left + (e.X - startPoint.X)), (Me.Top + (e.Y - startPoint.Y)))
        End If
    End Sub


    Private Sub ActivateProForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(16, 29, 48)
        TopBar_Panel.BackColor = Color.FromArgb(29, 40, 67)
        Panel1.BackColor = Color.FromArgb(52, 152, 238)
        Panel2.BackColor = Color.FromArgb(27, 45, 64)
    End Sub


    Private Sub Main_Title_Bar_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Title_Bar_Panel_Close_Label.Click
        Me.Close()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reuses the main window's settings click handler with no sender or arguments, then closes
        ' this window.
        Form1.Main_Sidebar_Settings_Label_Click(Nothing, Nothing)
        Me.Close()
    End Sub
End Class
