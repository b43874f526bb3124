Imports System.Threading
Imports System.Security.Permissions
Imports System.Security.Principal

Public Class cStartProcess
  Private Shared ProgressWindow As frmProgressStart

  <STAThread()> _
  Public Shared Sub Main(ByVal Argumente As String())

    ' Both calls must come before any form is created in the process.
    Application.EnableVisualStyles()
    Application.SetCompatibleTextRenderingDefault(False)

    Dim sCurrentCulture As String = System.Globalization.CultureInfo.CurrentCulture.Name
    ' Sets the UI and formatting culture of the main thread, so resources and number formats
    ' follow the user's setting.
    Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(sCurrentCulture)
    Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(sCurrentCulture)

    Dim AppName As String

    AppName = Diagnostics.Process.GetCurrentProcess.ProcessName

    Dim count As Integer = Diagnostics.Process.GetProcessesByName(AppName).Length

    ' The count includes this process, so more than one means another copy with the same process
    ' name is running.
    If count > 1 Then
      System.Windows.Forms.MessageBox.Show(My.Resources.msgStartUP_APreviousInstanceOfThisApplicationIsAlreadyOpen, My.Resources.msgStartUP_EVNODORApplicationPreInstanceDetected, MessageBoxButtons.OK, _
                                           MessageBoxIcon.Information)
      System.Windows.Forms.Application.Exit()
      End
    End If

    HDFrame.Setting.Load("", "Default")


    '' Show new splash screen.
    Dim LoadingSplash As New frmSplash()
    LoadingSplash.ShowDialog()

    If LoadingSplash.Aborted Then
      Exit Sub
    End If

    ProgressWindow = New frmProgressStart()
    Dim t As New Thread(AddressOf ShowProgressWindow)
    t.SetApartmentState(ApartmentState.STA)
    ' ShowDialog gives the progress window its own message loop on this second thread, so it stays
    ' responsive while frmMain is built.
    t.Start()

    '' Create and show the main window.
    Dim View As frmMain

    View = New frmMain()
    AddHandler View.InitializationFinalised, AddressOf InitializationFinalised

    '' We won't dispose this form since this is a STAThread().
    Application.Run(View)

  End Sub

  Private Shared Sub ShowProgressWindow()
    ProgressWindow.ShowDialog()

    ProgressWindow.Dispose()
  End Sub

  Private Shared Sub InitializationFinalised(ByVal sender As Object, ByVal e As System.EventArgs)
    'We begin an invoke to not lock the initialization thread when closing the ProgressWindow
    ProgressWindow.BeginInvoke(New CloseProgressWindowDelegate(AddressOf CloseProgressWindow))
  End Sub

  Private Shared Sub CloseProgressWindow()
    ' Closing ends ShowDialog on the progress thread, which then disposes the form.
    ProgressWindow.Close()
  End Sub

  Protected Delegate Sub CloseProgressWindowDelegate()

End Class
