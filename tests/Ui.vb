' What the tests share: the program's forms as My.Application creates them (their default
' instances), its message loop, its registry key, and the weather network stand-in behind the
' proxy. All tests run on one thread (-parallel none -maxthreads 1), the one that owns the forms.
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading

Friend Module Ui
    Public Const Station As String = "station1", StationPassword As String = "regen123"
    Public Const Davis As String = "davis1", DavisPassword As String = "wetter456"
    Private networkProxy As IWebProxy
    Private networkReports As String
    ''' <summary>Closes a message box after a second, so that a test meeting one fails and does not hang.</summary>
    Private WithEvents messageBoxCloser As New Windows.Forms.Timer With {.Interval = 1000, .Enabled = True}

    Public ReadOnly Property Forms As Global.MyRENNOVAN.My.MyProject.MyForms
        Get
            Return Global.MyRENNOVAN.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The file in which the shared stand-in keeps the reports it receives.</summary>
    Public ReadOnly Property Reports As String
        Get
            Return networkReports
        End Get
    End Property

    ''' <summary>Starts a stand-in on a free port of 127.0.0.1 and points the proxy at it.</summary>
    Public Function StartNetwork(ByVal currentVersion As String, ByVal reportsFile As String) As NetworkServer
        Dim server As New NetworkServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt"), reportsFile, currentVersion)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & server.Start(0))
        Return server
    End Function

    ''' <summary>Points the proxy at the shared stand-in, which knows version 1.0.0.</summary>
    Public Sub UseNetwork()
        If networkProxy Is Nothing Then
            networkReports = Path.GetTempFileName()
            StartNetwork("1.0.0", networkReports)
            networkProxy = WebRequest.DefaultWebProxy
            ' The first request of a process is slow under Mono; a 500 ms send must not be it.
            Call New WebClient().DownloadString("http://www.weathernet.example/extern/account.php?val=-;-;")
        End If
        WebRequest.DefaultWebProxy = networkProxy
    End Sub

    Private Sub CloseMessageBoxes() Handles messageBoxCloser.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            box.Close()
        Next
    End Sub

    ''' <summary>A first start: no settings stored.</summary>
    Public Sub FirstStart()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\RENNOVAN", False)
        NewStart()
    End Sub

    ''' <summary>Closes every window as the program ends and shows the main window anew.</summary>
    Public Sub NewStart()
        UseNetwork()
        ' As under the debugger on Windows: a control touched from another thread throws.
        Control.CheckForIllegalCrossThreadCalls = True
        Global.MyRENNOVAN.Globaltexte.Timerticker = 0
        Global.MyRENNOVAN.Globaltexte.Timerticker2 = 0
        Forms.mainForm = Nothing
        Forms.Settingmenu = Nothing
        Forms.statusForm = Nothing
        Forms.aboutForm = Nothing
        Forms.splashinfo = Nothing
        Dim shown As Boolean = False
        AddHandler Forms.mainForm.Shown, Sub() shown = True
        Forms.mainForm.Show()
        ' Mono's tray icon finalizer touches the window from the finalizer thread.
        GC.SuppressFinalize(Forms.mainForm.SystrayIcon)
        Assert.True(Pump(Function() shown))
    End Sub

    ''' <summary>Runs the message loop until the condition holds; False after the time-out.</summary>
    Public Function Pump(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim ende As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > ende Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Types the text into the box and leaves it, as the user does.</summary>
    Public Sub Enter(ByVal box As Control, ByVal text As String)
        box.Text = text
        Raise(box, "OnLeave")
    End Sub

    ''' <summary>Raises a control's event the way a user's action does (OnClick, OnLeave).</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Whether the picture shows that resource image (the placeholders differ in colour).</summary>
    Public Function Shows(ByVal picture As PictureBox, ByVal image As Image) As Boolean
        Return picture.Image IsNot Nothing AndAlso CType(picture.Image, Bitmap).GetPixel(0, 0) = CType(image, Bitmap).GetPixel(0, 0)
    End Function

    Public ReadOnly Property Ok As Image
        Get
            Return Global.MyRENNOVAN.My.Resources.ok
        End Get
    End Property

    Public ReadOnly Property Fehler As Image
        Get
            Return Global.MyRENNOVAN.My.Resources.fehler
        End Get
    End Property

    ''' <summary>Extras > Einstellungen, with the account checked by "prüfen".</summary>
    Public Function CheckAccount(ByVal user As String, ByVal password As String) As Global.MyRENNOVAN.Settingmenu
        Forms.mainForm.EinstellungenToolStripMenuItem.PerformClick()
        Forms.Settingmenu.UsernameTextBox.Text = user
        Forms.Settingmenu.PasswordTextBox.Text = password
        Forms.Settingmenu.pruefenButton.PerformClick()
        Return Forms.Settingmenu
    End Function

    ''' <summary>The account checked in the settings window, then OK.</summary>
    Public Sub SaveAccount(ByVal user As String, ByVal password As String)
        CheckAccount(user, password).OK.PerformClick()
    End Sub
End Module
