Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' The program run as the README starts it (mono, MONO_IOMAP=all) in a copy of its folder with
''' its own database, worked from outside as a user would: xdotool finds its windows and types,
''' and a window is closed as a window manager closes it (WM_DELETE_WINDOW). For the steps that
''' end the program (End), which no test may run in its own process.
''' </summary>
Friend Class ProgramProcess
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "lnx-run-" & Guid.NewGuid().ToString("N"))
    Public Process As Process

    ''' <summary>A copy of the built program whose database holds the given rows.</summary>
    Public Sub New(ByVal rows As String)
        Dim built = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(Folder, "Database"))
        For Each f In Directory.GetFiles(built).Where(Function(n) Not Path.GetFileName(n).StartsWith("xunit"))
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        Dim schema = File.ReadAllText(Path.Combine(built, "Database", "TaxSoftware.sql"))
        File.WriteAllText(Path.Combine(Folder, "Database", "TaxSoftware.sql"), schema)
        Using conn As New System.Data.SQLite.SQLiteConnection("Data Source=" & DatabaseFile)
            conn.Open()
            Using cmd As New System.Data.SQLite.SQLiteCommand(schema & rows, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        System.Data.SQLite.SQLiteConnection.ClearAllPools()
    End Sub

    Public ReadOnly Property DatabaseFile As String
        Get
            Return Path.Combine(Folder, "Database", "TaxSoftware.db")
        End Get
    End Property

    Public Sub Start()
        Dim info = New ProcessStartInfo("mono", "LanraNixTaxSoftwareView.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Process = Process.Start(info)
    End Sub

    ''' <summary>The id of the top window whose title is exactly title, waiting for it to appear.</summary>
    Public Function WaitForWindow(ByVal title As String, Optional ByVal seconds As Integer = 60) As String
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Dim id = Xdotool("search --name ""^" & title & "$""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
            If id IsNot Nothing Then Return id
            Threading.Thread.Sleep(250)
        Loop While Date.Now < until AndAlso Not Process.HasExited
        Throw New TimeoutException("No window """ & title & """ appeared.")
    End Function

    Public Shared Function Xdotool(ByVal args As String) As String
        Dim p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    ''' <summary>Asks the window to close, as a window manager's close button does.</summary>
    Public Shared Sub CloseWindow(ByVal windowId As String)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim ev As New XClientMessageEvent With {
            .type = 33, .window = New IntPtr(Long.Parse(windowId)), .format = 32,
            .message_type = XInternAtom(display, "WM_PROTOCOLS", False),
            .l0 = XInternAtom(display, "WM_DELETE_WINDOW", False), .pad = New IntPtr(11) {}}
        XSendEvent(display, ev.window, False, IntPtr.Zero, ev)
        XFlush(display)
        XCloseDisplay(display)
    End Sub

    <StructLayout(LayoutKind.Sequential)>
    Private Structure XClientMessageEvent
        Public type As Integer
        Public serial As IntPtr
        Public send_event As Integer
        Public display As IntPtr
        Public window As IntPtr
        Public message_type As IntPtr
        Public format As Integer
        Public l0, l1, l2, l3, l4 As IntPtr
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public pad As IntPtr()
    End Structure

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByRef ev As XClientMessageEvent) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer

    Public Sub Dispose() Implements IDisposable.Dispose
        If Process IsNot Nothing AndAlso Not Process.HasExited Then Process.Kill()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
