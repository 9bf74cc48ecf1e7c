''' <summary>
''' Shared set-up: the folder that holds config.txt, and a fresh start of the program's own forms.
''' </summary>
Module Helpers

    Sub New()
        ' Nothing pumps the test threads' messages, so nothing may wait on a message to them.
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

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

''' <summary>
''' Reaches what the program keeps private: its event handlers, and the desktop stand-in's state.
''' </summary>
Module Reach

    <Runtime.InteropServices.DllImport("user32.dll")>
    Private Function FindWindowEx(parent As IntPtr, childAfter As IntPtr, className As String, windowName As String) As IntPtr
    End Function

    <Runtime.InteropServices.DllImport("user32.dll")>
    Private Function ShowWindow(window As IntPtr, command As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Asks the desktop stand-in whether its icons are shown, leaving them as they were.
    ''' </summary>
    Public Function DesktopIconsShown() As Boolean
        Dim desktop As IntPtr = FindWindowEx(IntPtr.Zero, IntPtr.Zero, "Progman", Nothing)
        Dim icons As IntPtr = FindWindowEx(FindWindowEx(desktop, IntPtr.Zero, "SHELLDLL_DefView", Nothing), IntPtr.Zero, "SysListView32", Nothing)
        Dim shown As Boolean = ShowWindow(icons, 5)
        If Not shown Then ShowWindow(icons, 0)
        Return shown
    End Function

    ''' <summary>
    ''' Calls a form's own handler, as the event it handles would.
    ''' </summary>
    Public Sub Raise(form As Object, handler As String, e As EventArgs, Optional sender As Object = Nothing)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {sender, e})
    End Sub

    Public Function FileDrop(ParamArray paths() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
    End Function

    Public Function Organiser(organiserName As String) As PhoenixOrganiserForm
        Return Application.OpenForms.OfType(Of PhoenixOrganiserForm)().Single(Function(form) form.Name = organiserName)
    End Function

    Public Function ConfigLines() As String()
        Return File.ReadAllLines(Path.Combine(ConfigFolder, "config.txt"))
    End Function
End Module
