Imports System.Threading
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the program's windows on a thread with its own message loop, as the program does, and
''' finds and drives the windows that they open.
''' </summary>
Friend Module UI

    ''' <summary>Starts body on a new STA thread and returns that thread.</summary>
    Function StartUi(ByVal body As Action) As Thread
        Dim t As New Thread(Sub() body())
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Shows a new form of type T modally on its own thread; returns it once it is shown.</summary>
    Function ShowModal(Of T As {Form, New})(Optional ByVal culture As String = Nothing) As T
        Dim shown As New ManualResetEvent(False)
        Dim form As T = Nothing
        StartUi(Sub()
                    If culture IsNot Nothing Then Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(culture)
                    Using f As New T
                        form = f
                        AddHandler f.Shown, Sub() shown.Set()
                        f.ShowDialog()
                    End Using
                End Sub)
        If Not shown.WaitOne(15000) Then Throw New TimeoutException(GetType(T).Name & " is not shown")
        Return form
    End Function

    ''' <summary>Waits for an open window of type T (and, if given, with this caption).</summary>
    Function WaitFor(Of T As Form)(Optional ByVal caption As String = Nothing, Optional ByVal timeoutMs As Integer = 15000) As T
        Dim f As T = TryFind(Of T)(caption, timeoutMs)
        If f Is Nothing Then Throw New TimeoutException("no open " & GetType(T).Name & " " & caption)
        Return f
    End Function

    Function TryFind(Of T As Form)(ByVal caption As String, ByVal timeoutMs As Integer) As T
        Dim found As T = Nothing
        WaitUntil(Function()
                      Try
                          For Each f As Form In Application.OpenForms
                              If TypeOf f Is T AndAlso f.Visible AndAlso (caption Is Nothing OrElse f.Text = caption) Then
                                  found = DirectCast(f, T)
                                  Return True
                              End If
                          Next
                      Catch ex As InvalidOperationException
                          ' The list changed while it was read; read it again.
                      End Try
                      Return False
                  End Function, timeoutMs)
        Return found
    End Function

    ''' <summary>Checks the condition every 100 ms until it holds; False if it never does in time.</summary>
    Function WaitUntil(ByVal condition As Func(Of Boolean), ByVal timeoutMs As Integer) As Boolean
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do
            If condition() Then Return True
            Thread.Sleep(100)
        Loop While sw.ElapsedMilliseconds < timeoutMs
        Return condition()
    End Function

    ''' <summary>Waits for the message box with this caption; returns its text and closes it.</summary>
    Function CloseMessageBox(ByVal caption As String) As String
        Dim box As Form = WaitFor(Of Form)(caption)
        Dim text As String = Nothing
        OnUi(box, Sub()
                      text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                      box.Close()
                  End Sub)
        Return text
    End Function

    ''' <summary>Runs action on the thread of the control and waits for it.</summary>
    Sub OnUi(ByVal c As Control, ByVal action As Action)
        c.Invoke(action)
    End Sub

    ''' <summary>Starts action on the thread of the control, for actions that open a modal window.</summary>
    Sub Later(ByVal c As Control, ByVal action As Action)
        c.BeginInvoke(action)
    End Sub

    ''' <summary>Calls a protected method such as OnClick or ProcessDialogKey, as a user's click or key does.</summary>
    Sub Raise(ByVal c As Control, ByVal method As String, ByVal arg As Object)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, New Type() {arg.GetType()}, Nothing).Invoke(c, New Object() {arg})
    End Sub

    Sub ClickLink(ByVal l As LinkLabel)
        Raise(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(l.Links(0)))
    End Sub

End Module

''' <summary>
''' Makes an address openable: Mono runs an address as a program when one of that exact name lies in
''' a folder on PATH, so a script of that name records that the address was opened.
''' </summary>
Friend Module Links

    Private ReadOnly Folder As String = MakeFolder()

    Private Function MakeFolder() As String
        Dim d As String = IO.Path.Combine(IO.Path.GetTempPath(), "evnodor-links-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(d)
        Environment.SetEnvironmentVariable("PATH", d & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return d
    End Function

    Private Function FileOf(ByVal address As String) As String
        Return Folder & "/" & address.Replace("//", "/")
    End Function

    Sub MakeOpenable(ByVal address As String)
        Dim f As String = FileOf(address)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(f))
        IO.File.WriteAllText(f, "#!/bin/sh" & vbLf & "touch ""$0.opened""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & f & """").WaitForExit()
    End Sub

    ''' <summary>Waits until the openable address was opened; it is then no longer openable.</summary>
    Function WasOpened(ByVal address As String) As Boolean
        Dim opened As Boolean = WaitUntil(Function() IO.File.Exists(FileOf(address) & ".opened"), 10000)
        IO.File.Delete(FileOf(address))
        IO.File.Delete(FileOf(address) & ".opened")
        Return opened
    End Function

End Module
