''' <summary>
''' Shows warranty text by loading an RTF file into the rich text box, picked by the current UI
''' culture from a Warranty folder next to the running assembly; OK closes the form.
''' </summary>
Public Class frmWarranty

    Private Sub frmWarranty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MyFileInfo As New System.IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' The trailing backslash lets the file name be appended directly below, e.g.
        ' "...\Warranty\En.rtf".
        Dim strFilePath As String = MyFileInfo.DirectoryName + "\Warranty\"
        ' Only exact culture names match, so de-AT or fr-CH also get the English file.
        Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.Name
            Case "de-DE" : strFilePath += "De.rtf"
            Case "en-GB" : strFilePath += "En.rtf"
            Case "pl-PL" : strFilePath += "Pl.rtf"
            Case "it-IT" : strFilePath += "It.rtf"
            Case "cs-CZ" : strFilePath += "Cz.rtf"
            Case "nl-NL" : strFilePath += "Nl.rtf"
            Case "fr-FR" : strFilePath += "Fr.rtf"
            Case Else
                strFilePath += "En.rtf"
        End Select

        ' If the chosen file is missing, nothing is loaded and the box keeps its designer content.
        If System.IO.File.Exists(strFilePath) Then
            rtfBox.LoadFile(strFilePath)
        End If

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
