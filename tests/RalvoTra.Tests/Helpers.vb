Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One stand-in instrument (stubs/Instrument) on its own /dev/ttyUSB link, for as long as a test needs it.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly mProcess As Process
    Public ReadOnly Property Port As String

    Public Sub New(Optional options As String = "")
        Dim link = CInt(If(Environment.GetEnvironmentVariable("STANDIN_LINK_BASE"), "60"))
        Do While File.Exists("/dev/ttyUSB" & link) OrElse Directory.GetFiles("/dev", "ttyUSB" & link).Length > 0
            link += 1
        Loop
        Port = "/dev/ttyUSB" & link
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(RepoRoot(), "stubs/Instrument/bin/Debug/net48/Instrument.exe") & """ --link " & link & " " & options)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        mProcess = Process.Start(info)
        Dim line = mProcess.StandardOutput.ReadLine()
        Assert.True(line IsNot Nothing AndAlso line.Contains("ready"), "stand-in did not start: " & line)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' SIGTERM, so that the stand-in removes its link.
        Process.Start("kill", mProcess.Id.ToString()).WaitForExit()
        mProcess.WaitForExit(5000)
    End Sub

    Public Shared Function RepoRoot() As String
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(dir, "stubs"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function
End Class

Public Module Ui
    ''' <summary>
    ''' The program reads its prompt files and database beside its exe (Application.StartupPath), which
    ''' under the test host is the host's folder: put them there, as the program's build does.
    ''' </summary>
    Public Sub PlaceRunTimeFiles()
        For Each folder In {"Resources", "Database"}
            Dim target = Path.Combine(Application.StartupPath, folder)
            Directory.CreateDirectory(target)
            For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder))
                File.Copy(f, Path.Combine(target, Path.GetFileName(f)), True)
            Next
        Next
    End Sub

    ''' <summary>Runs the message loop until the condition holds; False on time-out.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        If Not TypeOf SynchronizationContext.Current Is WindowsFormsSynchronizationContext Then
            SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        End If
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return True
    End Function
End Module
