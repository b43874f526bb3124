Imports System.Runtime.InteropServices

''' <summary>
''' Reads the titles of the display's windows and presses keys in them, for the windows
''' of another process.
''' </summary>
Friend Module X11

    Private Const LibX11 As String = "libX11.so.6"
    <DllImport(LibX11)> Private Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <DllImport(LibX11)> Private Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function
    <DllImport(LibX11)> Private Function XDefaultRootWindow(ByVal display As IntPtr) As IntPtr
    End Function
    <DllImport(LibX11)> Private Function XQueryTree(ByVal display As IntPtr, ByVal w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef children As IntPtr, ByRef count As Integer) As Integer
    End Function
    <DllImport(LibX11)> Private Function XFetchName(ByVal display As IntPtr, ByVal w As IntPtr, ByRef name As IntPtr) As Integer
    End Function
    <DllImport(LibX11)> Private Function XFree(ByVal data As IntPtr) As Integer
    End Function
    <DllImport(LibX11)> Private Function XKeysymToKeycode(ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    End Function
    <DllImport(LibX11)> Private Function XSendEvent(ByVal display As IntPtr, ByVal w As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal ev As Long()) As Integer
    End Function
    <DllImport(LibX11)> Private Function XSync(ByVal display As IntPtr, ByVal discard As Boolean) As Integer
    End Function
    <DllImport(LibX11)> Private Function XSetErrorHandler(ByVal handler As IntPtr) As IntPtr
    End Function

    Private Delegate Function ErrorHandler(ByVal display As IntPtr, ByVal ev As IntPtr) As Integer
    ' Kept alive, as Xlib keeps calling it.
    Private ReadOnly IgnoreError As ErrorHandler = Function(d, e) 0

    ''' <summary>The window with this title, a top-level window or one inside it, or IntPtr.Zero.</summary>
    Function FindWindow(ByVal title As String) As IntPtr
        Dim d As IntPtr = XOpenDisplay(IntPtr.Zero)
        Try
            Return Find(d, XDefaultRootWindow(d), title)
        Finally
            XCloseDisplay(d)
        End Try
    End Function

    Private Function Find(ByVal d As IntPtr, ByVal parent As IntPtr, ByVal title As String) As IntPtr
        Dim root, up, children As IntPtr, count As Integer
        XQueryTree(d, parent, root, up, children, count)
        Try
            For i As Integer = 0 To count - 1
                Dim w As IntPtr = Marshal.ReadIntPtr(children, i * IntPtr.Size)
                Dim name As IntPtr
                If XFetchName(d, w, name) <> 0 AndAlso name <> IntPtr.Zero Then
                    Dim s As String = Marshal.PtrToStringAnsi(name)
                    XFree(name)
                    If s = title Then Return w
                End If
                Dim inside As IntPtr = Find(d, w, title)
                If inside <> IntPtr.Zero Then Return inside
            Next
        Finally
            If children <> IntPtr.Zero Then XFree(children)
        End Try
        Return IntPtr.Zero
    End Function

    ''' <summary>Presses and releases Enter in the window, as a user answers a message box.</summary>
    Sub PressEnter(ByVal w As IntPtr)
        ' The window may close between two presses: its error is ignored, not fatal.
        Dim previous As IntPtr = XSetErrorHandler(Marshal.GetFunctionPointerForDelegate(IgnoreError))
        Dim d As IntPtr = XOpenDisplay(IntPtr.Zero)
        ' An XKeyEvent laid out in 24 longs: type, serial, send_event, display, window, root,
        ' subwindow, time, x and y, x_root and y_root, state and keycode, same_screen.
        Dim ev(23) As Long
        ev(3) = d.ToInt64()
        ev(4) = w.ToInt64()
        ev(5) = XDefaultRootWindow(d).ToInt64()
        ev(10) = CLng(XKeysymToKeycode(d, New IntPtr(&HFF0D))) << 32
        ev(11) = 1
        For Each type As Long In New Long() {2, 3}
            ev(0) = type
            XSendEvent(d, w, True, New IntPtr(3), ev)
        Next
        XSync(d, False)
        XCloseDisplay(d)
        XSetErrorHandler(previous)
    End Sub

End Module
