Imports System.Threading
Imports Xunit

Public Class StartTests

    ''' <summary>
    ''' Reads cStartProcess's private shared ProgressWindow field, so it gives whatever window the
    ''' start last stored there.
    ''' </summary>
    Private Shared Function ProgressWindow() As frmProgressStart
        Return CType(GetType(cStartProcess).GetField("ProgressWindow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), frmProgressStart)
    End Function

    <Fact>
    Public Sub StartButtonOpensTheMainWindowAndTheProgressWindowCloses()
        ' Main runs on its own UI thread through StartUi because it returns only after the main
        ' window closes, and this thread answers each window.
        Dim t As Thread = StartUi(Sub() cStartProcess.Main(New String() {}))
        Dim splash As frmSplash = WaitFor(Of frmSplash)()
        OnUi(splash, Sub() splash.btnStart.PerformClick())
        Dim main As frmMain = WaitFor(Of frmMain)()
        ' The progress window is read only once the main window exists, and it must be disposed
        ' within ten seconds.
        Dim progress As frmProgressStart = ProgressWindow()
        Assert.True(WaitUntil(Function() progress.IsDisposed, 10000), "the progress window stays open")
        OnUi(main, Sub() main.Close())
        Assert.True(t.Join(10000), "Main does not return once the main window closes")
    End Sub

    <Fact>
    Public Sub ClosingTheSplashEndsTheStartWithoutAMainWindow()
        Dim t As Thread = StartUi(Sub() cStartProcess.Main(New String() {}))
        Dim splash As frmSplash = WaitFor(Of frmSplash)()
        OnUi(splash, Sub() splash.Close())
        ' Closing the splash without Start leaves Aborted True, so Main must return without
        ' showing frmMain.
        Assert.True(t.Join(10000))
        Assert.Null(TryFind(Of frmMain)(Nothing, 1000))
    End Sub

    <Fact>
    Public Sub ASecondCopyShowsThatOneIsOpenAndEnds()
        Dim exe As String = GetType(cStartProcess).Assembly.Location
        ' As the README's start command does, each copy runs under a copy of the Mono runtime named
        ' EVNODOR, the name under which Mono lists another running copy.
        Dim launcher As String = IO.Path.Combine(IO.Path.GetDirectoryName(exe), "EVNODOR")
        ' The mono folder is the first PATH entry, split on colons, that holds a file named mono.
        Dim mono As String = Array.Find(Environment.GetEnvironmentVariable("PATH").Split(":"c), Function(p) IO.File.Exists(IO.Path.Combine(p, "mono")))
        IO.File.Copy(IO.Path.Combine(mono, "mono"), launcher, True)
        Diagnostics.Process.Start("chmod", "+x " & launcher).WaitForExit()
        ' The program path is quoted so that a path with spaces stays one argument, and
        ' UseShellExecute is False so the launcher itself is run.
        Dim start As New Diagnostics.ProcessStartInfo(launcher, """" & exe & """") With {.UseShellExecute = False}
        Dim first As Diagnostics.Process = Diagnostics.Process.Start(start), second As Diagnostics.Process = Nothing
        Try
            ' The second copy is started only once the first copy's splash is found through
            ' X11.FindWindow by its prompt text.
            Assert.True(WaitUntil(Function() X11.FindWindow(My.Resources.StatusMsg_PleaseClickTheStartButton) <> IntPtr.Zero, 30000), "the first copy shows no splash")
            second = Diagnostics.Process.Start(start)
            Dim box As IntPtr
            Assert.True(WaitUntil(Function()
                                               box = X11.FindWindow(My.Resources.msgStartUP_EVNODORApplicationPreInstanceDetected)
                                               Return box <> IntPtr.Zero
                                           End Function, 30000), "the second copy shows no message")
            ' Enter answers the message once the box has the focus.
            Assert.True(WaitUntil(Function()
                                               ' Enter is sent again on each pass until the second
                                               ' copy exits, each pass waiting up to half a second,
                                               ' for fifteen seconds at most.
                                               X11.PressEnter(box)
                                               Return second.WaitForExit(500)
                                           End Function, 15000), "the second copy goes on")
        Finally
            For Each p As Diagnostics.Process In New Diagnostics.Process() {first, second}
                ' Either copy that is still running is killed so that a failed assertion leaves no
                ' window open; second stays Nothing if it never started.
                If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            Next
        End Try
    End Sub

End Class
