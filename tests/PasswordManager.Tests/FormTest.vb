
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: a temporary USERPROFILE, the four settings at their defaults, the update
''' stand-in answering this version, and every window closed afterwards.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' One file shared by every test; whatever version is written here is the text each update
    ''' request gets back.
    ''' </summary>
    Private Shared ReadOnly UpdateFile As String = IO.Path.GetTempFileName()
    ''' <summary>
    ''' Each test instance gets its own new folder under the temp path to use as USERPROFILE, so
    ''' saved entries never carry over between tests.
    ''' </summary>
    Protected ReadOnly Profile As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    Shared Sub New()
        ' Port 0 lets the system pick a free port, read back from LocalEndpoint. The default web
        ' proxy points at it, so the program's update request reaches this listener whatever URL
        ' it names.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
        ' A background thread, so the endless Serve loop does not keep the test process alive.
        Dim server As New Threading.Thread(Sub() UpdateServer.UpdateServer.Serve(listener, UpdateFile)) With {.IsBackground = True}
        server.Start()
    End Sub

    Protected Sub New()
        ' Set before any form is built, since Form18 reads USERPROFILE into its path field when it
        ' is created.
        Environment.SetEnvironmentVariable("USERPROFILE", Profile)
        UpdateSiteNames(Application.ProductVersion)
        Settings.Reset()
    End Sub

    Protected Shared Sub UpdateSiteNames(ByVal version As String)
        IO.File.WriteAllText(UpdateFile, version)
    End Sub

    Friend Shared ReadOnly Property Forms As Global.PasswordManager.My.MyProject.MyForms
        Get
            Return Global.PasswordManager.My.MyProject.Forms
        End Get
    End Property

    Friend Shared ReadOnly Property Settings As Global.PasswordManager.My.MySettings
        Get
            Return Global.PasswordManager.My.MySettings.Default
        End Get
    End Property

    Protected Shared Function IsOpen(Of T As Form)() As Boolean
        ' A closed or hidden form does not count; only a visible instance of T does.
        Return Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible)
    End Function

    Protected ReadOnly Property SavedFile(ByVal name As String) As String
        Get
            Return IO.Path.Combine(Profile, "TortavoPasswordManager", "SavedFiles", name)
        End Get
    End Property

    ''' <summary>Presses Enter in a box, as a user does.</summary>
    Protected Shared Sub PressEnter(ByVal box As Control)
        ' OnKeyDown is protected, so reflection calls it to run the KeyDown handlers as a real key
        ' press would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Runs action and answers the message box it shows; gives that box's text, or Nothing when
    ''' no box came up.
    ''' </summary>
    Protected Shared Function MessageFrom(ByVal action As Action) As String
        Dim shown As String = Nothing
        ' This timer ticks through the message loop that the modal box runs. The tick can
        ' therefore find the box by its type name, read its text field and close it while action
        ' is still waiting in MsgBox.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        shown = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when action throws, so it cannot close a
            ' box from a later test.
            timer.Dispose()
        End Try
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because closing a form removes it from OpenForms during
        ' the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Environment.SetEnvironmentVariable("USERPROFILE", Nothing)
        IO.Directory.Delete(Profile, True)
    End Sub
End Class
