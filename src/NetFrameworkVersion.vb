Imports System
Imports System.IO

''' <summary>
''' Lists the "v*" folders under the Windows .NET Framework directory and records a flag and a
''' version number for each known major version.
''' </summary>
Public Class NetFrameworkVersion

  Private Const FRAMEWORK_PATH As String = "\Microsoft.NET\Framework"

  Private Const _WINDIR1 As String = "windir"

  Private Const _WINDIR2 As String = "SystemRoot"

  Private _Version_1 As Boolean = False
  Private _Version_11 As Boolean = False
  Private _Version_2 As Boolean = False
  Private _Version_3 As Boolean = False
  Private _Version_35 As Boolean = False
  Private _Version_4 As Boolean = False

  Private _FrameworkVersionNo_1 As String = String.Empty
  Private _FrameworkVersionNo_11 As String = String.Empty
  Private _FrameworkVersionNo_2 As String = String.Empty
  Private _FrameworkVersionNo_3 As String = String.Empty
  Private _FrameworkVersionNo_35 As String = String.Empty
  Private _FrameworkVersionNo_4 As String = String.Empty

  Private AllVersion As String()
  Private _Versions As New List(Of String)


  Public Sub New()
    ' The property is read only for its effect on the fields; the returned string is discarded.
    Dim DetectInstalledFrameworkVersionsSript As String = DetectInstalledFrameworkVersions

  End Sub


  Public ReadOnly Property Framework_1_IsInstalled() As Boolean
    Get
      Return _Version_1
    End Get
  End Property

  Public ReadOnly Property FrameworkVersionNo_1() As String
    Get
      Return _FrameworkVersionNo_1
    End Get
  End Property

  Public ReadOnly Property FrameworkVersionNo_11() As String
    Get
      Return _FrameworkVersionNo_11
    End Get
  End Property

  Public ReadOnly Property Framework_11_IsInstalled() As Boolean
    Get
      Return _Version_11
    End Get
  End Property

  Public ReadOnly Property Framework_2_IsInstalled() As Boolean
    Get
      Return _Version_2
    End Get
  End Property
  Public ReadOnly Property FrameworkVersionNo_2() As String
    Get
      Return _FrameworkVersionNo_2
    End Get
  End Property

  Public ReadOnly Property Framework_3_IsInstalled() As Boolean
    Get
      Return _Version_3
    End Get
  End Property
  Public ReadOnly Property FrameworkVersionNo_3() As String
    Get
      Return _FrameworkVersionNo_3
    End Get
  End Property

  Public ReadOnly Property Framework_35_IsInstalled() As Boolean
    Get
      Return _Version_35
    End Get
  End Property
  Public ReadOnly Property FrameworkVersionNo_35() As String
    Get
      Return _FrameworkVersionNo_35
    End Get
  End Property

  Public ReadOnly Property FrameworkVersionNo_4() As String
    Get
      Return _FrameworkVersionNo_4
    End Get
  End Property

  Public ReadOnly Property Framework_4_IsInstalled() As Boolean
    Get
      Return _Version_4
    End Get
  End Property

  Public ReadOnly Property Versions() As List(Of String)
    Get
      Return _Versions
    End Get
  End Property


  Public ReadOnly Property DetectInstalledFrameworkVersions() As String
    Get

      ' Only a SecurityException becomes "Unknown", and the flags then stay False. Each read scans
      ' again and lists the folders in Versions anew.
      Try
        Return DetermineFrameworkVersion(NetFrameworkInstallationPath)
      Catch ex As System.Security.SecurityException
        Return "Unknown"
      End Try

    End Get
  End Property

  Private Function DetermineFrameworkVersion(ByVal installationPath As String) As String
    AllVersion = Directory.GetDirectories(installationPath, "v*")
    _Versions.Clear()

    Dim output As String = String.Empty

    ' Walks the folders from last to first, so the value returned comes from AllVersion(0). It is
    ' empty when no "v*" folder exists.
    For i As Integer = AllVersion.Length - 1 To 0 Step (-1)
      output = extractVersion(AllVersion(i))
      _Versions.Add(output)

      ' Matching is by substring of the folder name. A folder processed later overwrites the
      ' number set by an earlier one.
      If output.Contains("1.0") Then
        _Version_1 = True
        _FrameworkVersionNo_1 = output
      End If

      If output.Contains("1.1") Then
        _Version_11 = True
        _FrameworkVersionNo_11 = output
      End If

      If output.Contains("2.0") Then
        _Version_2 = True
        _FrameworkVersionNo_2 = output
      End If

      If output.Contains("3.0") Then
        _Version_3 = True
        _FrameworkVersionNo_3 = output
      End If

      If output.Contains("3.5") Then
        _Version_35 = True
        _FrameworkVersionNo_35 = output
      End If

      If output.Contains("4.0") Then
        _Version_4 = True
        _FrameworkVersionNo_4 = output
      End If

    Next
    Return output
  End Function

  Private Shared Function extractVersion(ByVal directory As String) As String
    ' Takes the folder's own name without its leading "v", so "...\Framework\v4.0.30319" yields
    ' "4.0.30319", whichever separator the listing put before it.
    Return Path.GetFileName(directory).Substring(1)
  End Function

  Public Shared ReadOnly Property NetFrameworkInstallationPath() As String


    Get
      Return WindowsPath + FRAMEWORK_PATH
    End Get

  End Property

  Public Shared ReadOnly Property WindowsPath() As String
    Get
      Dim result As String = System.Environment.GetEnvironmentVariable(_WINDIR1)

      ' Falls back to SystemRoot when windir is unset or empty.
      If String.IsNullOrEmpty(result) Then
        result = System.Environment.GetEnvironmentVariable(_WINDIR2)

      End If

      Return result

    End Get
  End Property


End Class
