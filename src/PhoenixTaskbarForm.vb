Public Class PhoenixTaskbarForm

    ''' <summary>
    ''' Lies along the edge of the primary screen that the Taskbar page names: 80 pixels high
    ''' across the top or bottom, 110 pixels wide down the left or right. PhoenixMenuForm_Load
    ''' places the start menu against these sizes.
    ''' </summary>
    Private Sub PhoenixTaskbarForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(35, 35, 35)
        Dim screenArea As Rectangle = Screen.PrimaryScreen.Bounds
        Select Case Form1.Phoenix_Taskbar_Position_ComboBox1.Text
            Case "Screen Top"
                Me.Bounds = New Rectangle(screenArea.Left, screenArea.Top, screenArea.Width, 80)
            Case "Screen Left"
                Me.Bounds = New Rectangle(screenArea.Left, screenArea.Top, 110, screenArea.Height)
            Case "Screen Right"
                Me.Bounds = New Rectangle(screenArea.Right - 110, screenArea.Top, 110, screenArea.Height)
            Case Else
                Me.Bounds = New Rectangle(screenArea.Left, screenArea.Bottom - 80, screenArea.Width, 80)
        End Select
    End Sub

    Private Sub Start_Button_Click(sender As Object, e As EventArgs) Handles Start_Button.Click
        If PhoenixMenuForm.Visible Then
            PhoenixMenuForm.Hide()
        Else
            PhoenixMenuForm.Show()
        End If
    End Sub
End Class
