Imports System.IO
Imports System.Reflection

''' <summary>
''' Helpers for the tests of the programs: the registry and the browser of the program under test
''' are kept in a folder of the test run, and a control's events are raised as the user would.
''' </summary>
Public Module UiTest
    Private ReadOnly Folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "test-run")
    Private ReadOnly BrowserLog As String = Path.Combine(Folder, "browser.log")

    Sub New()
        Directory.CreateDirectory(Folder)
        ' Mono keeps HKEY_LOCAL_MACHINE under MONO_REGISTRY_PATH.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Folder, "registry"))
        ' The browser that the programs start as iexplore.exe writes each URL to the log.
        Dim browser As String = Path.Combine(Folder, "iexplore.exe")
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$*"" >> '" & BrowserLog & "'" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' The pointer waits in a corner, away from the windows, so that it hovers no key by itself.
        Cursor.Position = New Point(0, 0)
    End Sub

    ''' <summary>Starts from nothing: no settings under the key and no page opened.</summary>
    Public Sub Fresh(ByVal RegKey As String)
        If File.Exists(KeyFolder(RegKey)) Then File.Delete(KeyFolder(RegKey))
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(RegKey, False)
        File.Delete(BrowserLog)
    End Sub

    ''' <summary>
    ''' Makes the key one that can't be written, as HKEY_LOCAL_MACHINE is for a standard user: a file
    ''' stands where Mono keeps the key. Fresh takes it away.
    ''' </summary>
    Public Sub Deny(ByVal RegKey As String)
        Fresh(RegKey)
        File.WriteAllText(KeyFolder(RegKey), "")
    End Sub

    Private Function KeyFolder(ByVal RegKey As String) As String
        Return Path.Combine(Folder, "registry", "LocalMachine", RegKey.ToLower().Replace("\"c, "/"c).TrimEnd("/"c))
    End Function

    Public Function Setting(ByVal RegKey As String, ByVal Name As String) As String
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(RegKey)
            If key Is Nothing Then Return Nothing
            Return CStr(key.GetValue(Name))
        End Using
    End Function

    Public Sub SetSetting(ByVal RegKey As String, ByVal Name As String, ByVal Value As String)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(RegKey)
            key.SetValue(Name, Value)
        End Using
    End Sub

    ''' <summary>The URLs opened so far, once Count of them have come or Seconds have passed.</summary>
    Public Function PagesOpened(ByVal Count As Integer, Optional ByVal Seconds As Integer = 20) As String()
        Dim until As Date = Date.Now.AddSeconds(Seconds)
        Dim pages As String() = {}
        Do
            If File.Exists(BrowserLog) Then pages = File.ReadAllLines(BrowserLog)
            If pages.Length >= Count OrElse Date.Now > until Then Return pages
            Threading.Thread.Sleep(100)
        Loop
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as user input does.</summary>
    Public Sub Raise(ByVal Target As Control, ByVal OnEvent As String, ByVal Args As EventArgs)
        Dim method As MethodInfo = Nothing
        Dim type As Type = Target.GetType()
        Do While method Is Nothing
            method = type.GetMethod(OnEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {Args.GetType()}, Nothing)
            type = type.BaseType
        Loop
        method.Invoke(Target, New Object() {Args})
        Application.DoEvents()
    End Sub

    Public Sub Click(ByVal Target As Control)
        Raise(Target, "OnClick", EventArgs.Empty)
    End Sub

    Public Function Find(Of T As Control)(ByVal Parent As Control, ByVal Name As String) As T
        Return CType(Parent.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' Runs Action on the first dialog of type T that the code under test shows, the newest when
    ''' several are open. The caller disposes the timer that waits for it, so that a dialog that
    ''' never came is not waited for any longer.
    ''' </summary>
    Public Function OnDialog(Of T As Form)(ByVal Action As Action(Of T)) As Timer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If TypeOf open Is T AndAlso open.Visible Then
                                           timer.Dispose()
                                           Action(CType(open, T))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function
End Module
