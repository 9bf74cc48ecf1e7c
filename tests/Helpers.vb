''' <summary>
''' Shared set-up: the folder that holds config.txt, and a fresh start of the program's own forms.
''' </summary>
Module Helpers

    Public ReadOnly ConfigFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ValdaNix", "Phoenix Customizer")

    ''' <summary>
    ''' Removes config.txt and every other file the program left beside it.
    ''' </summary>
    Public Sub FreshConfig()
        If Directory.Exists(ConfigFolder) Then Directory.Delete(ConfigFolder, True)
    End Sub

    ''' <summary>
    ''' Closes the main window's default instance without saving, as a restart would drop it,
    ''' and shows a new one, which runs Form1_Load.
    ''' </summary>
    Public Function StartMainWindow() As Form1
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function
End Module
