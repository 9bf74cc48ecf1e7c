Public Module globalvariables

    ''' <summary>
    ''' Microsoft Store build flag
    ''' </summary>
    Public ReadOnly IsMSStoreBuild As Boolean = IsMicrosoftStoreVersion()

    ''' <summary>
    ''' Returns location of the files appdata / locatappdata
    ''' </summary>
    Public localappdata As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

    ''' <summary>
    ''' Decides if needs to launch with windows
    ''' </summary>
    Public PhoenixStartedWithWindows As String = "False"

    ''' <summary>
    ''' Active internet connection variable
    ''' </summary>
    Public ActiveInternetConnection As String = "False"

    ''' <summary>
    ''' Global Auto Update option
    ''' </summary>
    Public GlobalAutoUpdate As String = "False"

    ''' <summary>
    ''' Forms that are open
    ''' </summary>
    Public FormsOpen As String = ""

    ''' <summary>
    ''' Organiser visable
    ''' </summary>
    Public OrganiserVisable As String = "False"

    ''' <summary>
    ''' Folder Customizer Attempts - used for closing and opening forms on the organiser form
    ''' </summary>
    Public FolderCustomizerAttempts As Integer = 0

    ''' <summary>
    ''' Used to set the global font styles
    ''' </summary>
    Public DisplayFontSize As String = "Small"

    ''' <summary>
    ''' If pro user online activate pro status
    ''' </summary>
    Public GlobalActivatePro As String = "False"

    ''' <summary>
    ''' Whether the organisers leave the desktop icons shown
    ''' </summary>
    Public PublicOrganiserShowDesktopIcons As Boolean = True

    ''' <summary>
    ''' Detects if the app is running from the Microsoft Store (MSIX) version
    ''' </summary>
    Public Function IsMicrosoftStoreVersion() As Boolean
        Try
            Dim appPath As String = Application.ExecutablePath
            If appPath IsNot Nothing AndAlso appPath.ToLower().Contains("windowsapps") Then
                Return True
            End If
        Catch
            ' Ignore any errors and default to false
        End Try

        Return False
    End Function

End Module
