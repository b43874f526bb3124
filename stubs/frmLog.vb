' Stand-in for HDFrame.frmLog, part of an outside library that can't be had here: a dialog that
' shows a log file in RTF, read-only.
Imports System.IO
Imports System.Windows.Forms

Namespace HDFrame

    Public Class frmLog
        Inherits Form

        Friend ReadOnly rtfLog As New RichTextBox()

        Public Sub New()
            Text = "Log"
            ClientSize = New Drawing.Size(600, 400)
            rtfLog.Dock = DockStyle.Fill
            rtfLog.ReadOnly = True
            Controls.Add(rtfLog)
        End Sub

        ''' <summary>Shows fileName modally; a missing file shows a line that names it.</summary>
        Public Sub Display(ByVal fileName As String)
            If File.Exists(fileName) Then
                rtfLog.LoadFile(fileName)
            Else
                rtfLog.Text = "Log file not found: " & fileName
            End If
            ShowDialog()
        End Sub

    End Class

End Namespace
