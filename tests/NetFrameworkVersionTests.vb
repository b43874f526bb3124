Imports System.IO
Imports Xunit

Public Class NetFrameworkVersionTests

    ''' <summary>
    ''' Builds a fake Windows folder under temp, with one folder under Microsoft.NET\Framework for
    ''' each name given.
    ''' </summary>
    Private Shared Function WindowsFolder(ParamArray versions As String()) As String
        Dim windows As String = Path.Combine(Path.GetTempPath(), "evnodor-windows-" & Guid.NewGuid().ToString("N"))
        For Each v As String In versions
            Directory.CreateDirectory(Path.Combine(windows, "Microsoft.NET", "Framework", v))
        Next
        Return windows
    End Function

    <Fact>
    Public Sub ReadsTheVersionFoldersUnderWindir()
        Dim windir As String = Environment.GetEnvironmentVariable("windir")
        Try
            ' Only folder names count: v2.0.50727, v3.5 and v4.0.30319 set versions 2, 3.5 and 4,
            ' while 1, 1.1 and 3 stay unset with empty numbers; each number is its folder name
            ' without the leading v.
            Environment.SetEnvironmentVariable("windir", WindowsFolder("v2.0.50727", "v3.5", "v4.0.30319"))
            Dim n As New NetFrameworkVersion()
            Assert.Equal({False, False, True, False, True, True}, {n.Framework_1_IsInstalled, n.Framework_11_IsInstalled, n.Framework_2_IsInstalled, n.Framework_3_IsInstalled, n.Framework_35_IsInstalled, n.Framework_4_IsInstalled})
            Assert.Equal({"", "", "2.0.50727", "", "3.5", "4.0.30319"}, {n.FrameworkVersionNo_1, n.FrameworkVersionNo_11, n.FrameworkVersionNo_2, n.FrameworkVersionNo_3, n.FrameworkVersionNo_35, n.FrameworkVersionNo_4})
            ' Versions holds one entry for each folder found, here three.
            Assert.Equal(3, n.Versions.Count)
        Finally
            ' windir belongs to the whole process, so it is put back in Finally to keep later
            ' tests from seeing the fake folder.
            Environment.SetEnvironmentVariable("windir", windir)
        End Try
    End Sub

    <Fact>
    Public Sub WithWindirEmptyReadsSystemRoot()
        Dim windir As String = Environment.GetEnvironmentVariable("windir")
        Dim systemRoot As String = Environment.GetEnvironmentVariable("SystemRoot")
        Try
            ' An empty windir is passed over for SystemRoot, where v1.1.4322 gives version 1.1
            ' with number 1.1.4322.
            Environment.SetEnvironmentVariable("windir", "")
            Environment.SetEnvironmentVariable("SystemRoot", WindowsFolder("v1.1.4322"))
            Dim n As New NetFrameworkVersion()
            Assert.True(n.Framework_11_IsInstalled)
            Assert.Equal("1.1.4322", n.FrameworkVersionNo_11)
            Assert.False(n.Framework_4_IsInstalled)
        Finally
            Environment.SetEnvironmentVariable("windir", windir)
            Environment.SetEnvironmentVariable("SystemRoot", systemRoot)
        End Try
    End Sub

End Class
