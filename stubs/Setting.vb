' Stand-in for HDFrame.Setting, part of an outside library that can't be had here: the program's
' settings, kept as section/key/value in the XML file "<name>.xml" of a folder.
Imports System.IO
Imports System.Linq
Imports System.Xml.Linq

Namespace HDFrame

    Public Class Setting

        Private Shared _FileName As String
        Private Shared _Values As New XElement("Settings")

        ''' <summary>
        ''' Reads "&lt;name&gt;.xml" in path; an empty path means the user's application-data
        ''' folder for the product. A missing file is an empty set.
        ''' </summary>
        Public Shared Sub Load(ByVal path As String, ByVal name As String)
            If String.IsNullOrEmpty(path) Then
                path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
                                       Global.System.Windows.Forms.Application.ProductName)
            End If
            _FileName = IO.Path.Combine(path, name & ".xml")
            If File.Exists(_FileName) Then
                _Values = XElement.Load(_FileName)
            Else
                _Values = New XElement("Settings")
            End If
        End Sub

        Public Shared Sub SetValue(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim s As XElement = _Values.Elements("Section").FirstOrDefault(Function(x) x.@name = section)
            If s Is Nothing Then
                s = New XElement("Section", New XAttribute("name", section))
                _Values.Add(s)
            End If
            Dim v As XElement = s.Elements("Value").FirstOrDefault(Function(x) x.@key = key)
            If v Is Nothing Then
                s.Add(New XElement("Value", New XAttribute("key", key), value))
            Else
                v.Value = value
            End If
        End Sub

        ''' <summary>The value kept under section and key, or Nothing.</summary>
        Public Shared Function GetValue(ByVal section As String, ByVal key As String) As String
            Return (From s In _Values.Elements("Section") Where s.@name = section _
                    From v In s.Elements("Value") Where v.@key = key Select v.Value).FirstOrDefault()
        End Function

        ''' <summary>Writes the values to the file that Load named.</summary>
        Public Shared Sub Save()
            Directory.CreateDirectory(Path.GetDirectoryName(_FileName))
            _Values.Save(_FileName)
        End Sub

    End Class

End Namespace
