Imports System.Net
Imports System.IO

Public Class UpdatingForm

    ''' <summary>
    ''' If the installer already exists and was last written on today's date, the download is
    ''' skipped. Code 02 is shown and Offline_Update_Timer installs the existing file. Otherwise the
    ''' download timer starts.
    ''' </summary>
    Private Sub UpdatingForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.Panel1.BackColor = Color.FromArgb(35, 35, 35)
        Dim exeFile As String = localappdata & "\ValdaNix\Phoenix Customizer\PhoenixCustomizerSetup.msi"
        If File.Exists(exeFile) Then
            Dim lastModified As Date = File.GetLastWriteTime(exeFile)
            ' Dates are compared as day/month/two-digit-year strings, so the time of day is
            ' ignored.
            Dim lastModifiedDateTime As String = lastModified.ToString("dd/MM/yy")
            Dim currentDateTime As String = Date.Now.ToString("dd/MM/yy")
            If lastModifiedDateTime = currentDateTime Then
                Update_Message_Label.Text = "The update encountered an error! Wait a moment to allow the update to run again. If you see this error message again then please download the latest update manually from our website. Please contact our support email for further assistance if neeeded. ERROR CODE: 02"
                Offline_Update_Timer.Start()
                Exit Sub
            End If
        End If
        Update_Timer.Start()
    End Sub

    Private Sub Update_Timer_Tick(sender As Object, e As EventArgs) Handles Update_Timer.Tick
        Dim URL As String = "https://downloads.example/PhoenixCustomizerSetup.msi"
        Dim LocalFile As String = localappdata & "\ValdaNix\Phoenix Customizer\PhoenixCustomizerSetup.msi"
        Try
            ' DownloadFile blocks the UI thread until the transfer finishes or fails.
            Dim Client As New WebClient
            Client.DownloadFile(URL, LocalFile)
        Catch ex As Exception
            ' Stopping the timer keeps the next tick from retrying the download.
            Update_Message_Label.Text = "The update encountered an error! Wait a moment to allow the update to run again. If you see this error message again then please download the latest update manually from our website. Please contact our support email for further assistance if neeeded. ERROR CODE: 01"
            ' The message stays up; there is no installer to run.
            Update_Timer.Stop()
            Exit Sub
        End Try
        Dim CustomizerApp As String = Application.StartupPath & "\PhoenixCustomizer.exe"
        Dim CustomizerUpdate As String = localappdata & "\ValdaNix\Phoenix Customizer\PhoenixCustomizerSetup.msi"
        Dim psin = New ProcessStartInfo()
        psin.FileName = "cmd.exe"
        ' The cmd chain installs quietly, waits five seconds, then starts the app. With &&, each
        ' step runs only if the previous one succeeded. Chr(34) quotes both paths, which may
        ' contain spaces.
        psin.Arguments = "/C msiexec /i " & Chr(34) & CustomizerUpdate & Chr(34) & " /qn /passive /norestart && timeout /t 05 /nobreak && " & Chr(34) & CustomizerApp & Chr(34)
        psin.RedirectStandardOutput = True
        psin.UseShellExecute = False
        psin.CreateNoWindow = True
        ' The process is not waited on, so it keeps running after this application ends.
        Process.Start(psin)


        Update_Timer.Stop()
        ' The tray icon is disposed before End so it does not linger in the notification area. End
        ' terminates at once, without further form events.
        Form1.NotifyIcon1.Dispose()
        End

    End Sub

    Private Sub Close_Label_Click(sender As Object, e As EventArgs) Handles Close_Label.Click
        Form1.NotifyIcon1.Dispose()
        End
    End Sub
    ''' <summary>
    ''' Uses the same install-then-relaunch command as the download path, on the file already on
    ''' disk.
    ''' </summary>
    Private Sub Offline_Update_Timer_Tick(sender As Object, e As EventArgs) Handles Offline_Update_Timer.Tick
        Dim CustomizerApp As String = Application.StartupPath & "\PhoenixCustomizer.exe"
        Dim CustomizerUpdate As String = localappdata & "\ValdaNix\Phoenix Customizer\PhoenixCustomizerSetup.msi"
        Dim psin = New ProcessStartInfo()
        psin.FileName = "cmd.exe"
        psin.Arguments = "/C msiexec /i " & Chr(34) & CustomizerUpdate & Chr(34) & " /qn /passive /norestart && timeout /t 05 /nobreak && " & Chr(34) & CustomizerApp & Chr(34)
        psin.RedirectStandardOutput = True
        psin.UseShellExecute = False
        psin.CreateNoWindow = True
        Process.Start(psin)


        Update_Timer.Stop()
        Form1.NotifyIcon1.Dispose()
        End

    End Sub

    ''' <summary>
    ''' Press point in the coordinates of whichever control raised MouseDown. It is shared by the
    ''' form and Panel1 handlers.
    ''' </summary>
    Private startPoint As Point
    Private Sub UpdatingForm_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub UpdatingForm_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Moves the form by the drag delta. For example, a press at (40,10) followed by the
            ' mouse at (45,12) shifts the form by (5,2).
            Location = New Point(Left + e.X - startPoint.X, Top + e.Y - startPoint.Y)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the form's drag logic, because presses on the panel do not raise the form's own
    ''' mouse events.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Location = New Point(Left + e.X - startPoint.X, Top + e.Y - startPoint.Y)
        End If
    End Sub
End Class
