Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing

Public Class CrashReporterForm
    Dim startPoint As Point

    Private Sub CrashReporterForm_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub CrashReporterForm_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub
    Private Sub Main_Top_Titlebar_Panel_MouseDown(sender As Object, e As MouseEventArgs) Handles Main_Top_Titlebar_Panel.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Main_Top_Titlebar_Panel_MouseMove(sender As Object, e As MouseEventArgs) Handles Main_Top_Titlebar_Panel.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Public Sub New(ByVal errorMessage As String)
        InitializeComponent()
        Error_Message_TextBox.Text = errorMessage
    End Sub

    Private Sub CrashReporterForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Main_Top_Titlebar_Panel.BackColor = Color.FromArgb(35, 35, 35)
        Error_Message_TextBox.BackColor = Color.FromArgb(35, 35, 35)
        Form1.Hide()
    End Sub

    Private Sub Main_Top_Titlebar_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Top_Titlebar_Close_Label.Click
        Me.Close()
    End Sub

    Private Sub Main_Top_Titlebar_Minimise_Label_Click(sender As Object, e As EventArgs) Handles Main_Top_Titlebar_Minimise_Label.Click
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    Private Sub Close_Button_Click(sender As Object, e As EventArgs) Handles Close_Button.Click
        End
    End Sub

    Private Sub Restart_Button_Click(sender As Object, e As EventArgs) Handles Restart_Button.Click
        Application.Restart()
    End Sub

    Private Async Sub Report_Crash_Button_Click(sender As Object, e As EventArgs) Handles Report_Crash_Button.Click
        Clipboard.SetText(Error_Message_TextBox.Text)
        Process.Start("explorer.exe", "https://crashreports.example/crash-report/")
        Report_Crash_Button_Label.Visible = True
        Await Task.Delay(5000)
        Report_Crash_Button_Label.Visible = False
    End Sub
End Class
