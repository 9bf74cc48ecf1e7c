' Builds a small JSON usage event and POSTs it on a thread-pool task, but only when the analytics
' checkbox on Form1 is checked. The license field is "PRO" when GlobalActivatePro is set and
' "FREE" otherwise, and any network error is swallowed.
Imports System.Net.Http
Imports System.Text

Public Class Analytics
    ''' <summary>
    ''' Async Sub cannot be awaited, so callers never learn when sending finishes. The checkbox is
    ''' read on the calling thread before the work moves off it.
    ''' </summary>
    Public Shared Async Sub SendEvent(eventName As String)
        If Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = True Then

            Dim licenseType As String = "FREE"

            If globalvariables.GlobalActivatePro Then
                licenseType = "PRO"
            End If

            Await Task.Run(Sub()
                               Try
                                   Dim appname As String = "Phoenix Customizer"
                                   Dim version As String = Application.ProductVersion
                                   ' Doubled braces and quotes are literals, so event "start"
                                   ' yields {"app":...,"event":"start","license":"FREE",...}.
                                   Dim json As String =
                    $"{{""app"":""{appname}"",""event"":""{eventName}"",""license"":""{licenseType}"",""version"":""{version}""}}"

                                   Dim data As Byte() = Encoding.UTF8.GetBytes(json)

                                   Dim request As System.Net.HttpWebRequest =
                    CType(System.Net.WebRequest.Create("https://api.telemetry.example/track.php"), System.Net.HttpWebRequest)

                                   request.Method = "POST"
                                   request.ContentType = "application/json"
                                   ' This is the UTF-8 byte count, not the character count.
                                   request.ContentLength = data.Length
                                   ' Waits at most 3000 milliseconds.
                                   request.Timeout = 3000

                                   Using stream = request.GetRequestStream()
                                       stream.Write(data, 0, data.Length)
                                   End Using

                                   ' The response is opened only to complete the exchange and is
                                   ' then disposed unread.
                                   Using response = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                                   End Using

                               Catch
                                   ' silent fail
                               End Try
                           End Sub)

        End If
    End Sub
End Class
