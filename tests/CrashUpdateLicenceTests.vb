Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Every test starts from an empty config folder, and Dispose drops the default notice and main
''' window and clears the default web proxy, so no test inherits another's forms or network route.
''' </summary>
Public Class CrashUpdateLicenceTests
    Implements IDisposable

    Public Sub New()
        FreshConfig()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, and the next use creates a
        ' new one.
        MyProject.Forms.ActivateProForm = Nothing
        MyProject.Forms.Form1 = Nothing
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    Private Shared Function CrashReporter() As CrashReporterForm
        ' Last picks the newest reporter when earlier ones are still open.
        Return Application.OpenForms.OfType(Of CrashReporterForm)().Last()
    End Function

    <Fact>
    Public Sub UnhandledExceptionShowsTheCrashReporterWithItsText()
        Dim main As Form1 = StartMainWindow()
        Dim thrown As New InvalidOperationException("organiser list broke")
        Dim e As New ApplicationServices.UnhandledExceptionEventArgs(True, thrown)
        ' The handler is called by reflection with the same arguments the application framework
        ' would pass.
        Raise(MyProject.Application, "MyApplication_UnhandledException", e)
        Assert.False(e.ExitApplication)
        Assert.Contains("organiser list broke", CrashReporter().Error_Message_TextBox.Text)
        Assert.True(CrashReporter().Visible)
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub CopyErrorPutsTheTextOnTheClipboardAndSaysSo()
        Dim reporter As New CrashReporterForm("stack of the crash")
        reporter.Show()
        ' The crash text given to the reporter is what ends up on the clipboard.
        reporter.Report_Crash_Button.PerformClick()
        Assert.Equal("stack of the crash", Clipboard.GetText())
        Assert.True(reporter.Report_Crash_Button_Label.Visible)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub UpdaterWaitsOfflineOnlyForAnInstallerWrittenToday(installerToday As Boolean)
        If installerToday Then
            Directory.CreateDirectory(ConfigFolder)
            ' An empty installer file is created now; the updater cares that it was written today,
            ' not what it holds.
            File.WriteAllText(Path.Combine(ConfigFolder, "PhoenixCustomizerSetup.msi"), "")
        End If
        StartMainWindow().Settings_Update_Button.PerformClick()
        Dim updater As UpdatingForm = MyProject.Forms.UpdatingForm
        Try
            Assert.Equal(installerToday, updater.Update_Message_Label.Text.EndsWith("ERROR CODE: 02"))
            Assert.Equal(installerToday, updater.Offline_Update_Timer.Enabled)
            Assert.Equal(Not installerToday, updater.Update_Timer.Enabled)
        Finally
            ' The timers are stopped in Finally so they cannot tick into later tests.
            updater.Offline_Update_Timer.Stop()
            updater.Update_Timer.Stop()
            MyProject.Forms.UpdatingForm = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub FailedDownloadKeepsItsMessageAndRunsNoInstaller()
        ' Port 0 lets the system pick a free port; stopping the listener leaves a proxy address
        ' that refuses connections, so the download fails.
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(closed.LocalEndpoint, IPEndPoint).Port)
        closed.Stop()
        StartMainWindow().Settings_Update_Button.PerformClick()
        Dim updater As UpdatingForm = MyProject.Forms.UpdatingForm
        Try
            ' Past the download, the tick would hand the install to cmd.exe and end the program.
            Raise(updater, "Update_Timer_Tick", EventArgs.Empty)
            Assert.EndsWith("ERROR CODE: 01", updater.Update_Message_Label.Text)
            Assert.False(updater.Update_Timer.Enabled)
            Assert.True(updater.Visible)
        Finally
            updater.Update_Timer.Stop()
            MyProject.Forms.UpdatingForm = Nothing
        End Try
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub StartSendsAnalyticsOnlyWhenSharingIsTicked(sharing As Boolean)
        Dim proxy As New TcpListener(IPAddress.Loopback, 0)
        proxy.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(proxy.LocalEndpoint, IPEndPoint).Port)
        MyProject.Forms.Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = sharing
        ' Saving first lets the next load read the share-usage box back from config.txt.
        MyProject.Forms.Form1.SaveSettingsSub()
        Try
            StartMainWindow()
            Dim connection = proxy.AcceptTcpClientAsync()
            ' The wait is long when a connection is expected and short when its absence is being
            ' confirmed.
            Assert.Equal(sharing, connection.Wait(If(sharing, 10000, 1500)))
            If sharing Then
                Using reader As New StreamReader(connection.Result.GetStream())
                    ' A request sent through an HTTP proxy to an HTTPS endpoint opens with a
                    ' CONNECT line naming the host and port 443.
                    Assert.Equal("CONNECT api.telemetry.example:443 HTTP/1.1", reader.ReadLine())
                End Using
            End If
        Finally
            proxy.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub OlderActivationFileBringsTheNoticeWhoseButtonOpensSettings()
        Directory.CreateDirectory(ConfigFolder)
        ' Only the presence of the activation file matters, not its content.
        File.WriteAllText(Path.Combine(ConfigFolder, "activation.txt"), "")
        Dim main As Form1 = StartMainWindow()
        Dim notice As ActivateProForm = MyProject.Forms.ActivateProForm
        Assert.True(notice.Visible)
        ' The notice's button goes through the public Settings handler on the main window, and
        ' child index 0 means the Settings page is in front.
        notice.Button1.PerformClick()
        Assert.Equal(0, main.Controls.GetChildIndex(main.Settings_Panel))
        Assert.True(notice.IsDisposed)
    End Sub
End Class
