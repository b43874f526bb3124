Imports System.IO
Imports Xunit

Public Class WarrantyTests

    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetDirectoryName(GetType(frmWarranty).Assembly.Location), "Warranty")

    Private Shared Function Shown(ByVal culture As String) As String
        Dim f As frmWarranty = ShowModal(Of frmWarranty)(culture)
        Dim text As String = Nothing
        OnUi(f, Sub()
                    text = f.rtfBox.Text
                    f.btnOk.PerformClick()
                End Sub)
        Return text
    End Function

    <Fact>
    Public Sub ShowsTheFileOfTheUiCultureOrTheEnglishOne()
        Assert.Contains("The software is provided as it is.", Shown("en-US"))
        File.WriteAllText(Path.Combine(Folder, "De.rtf"), "{\rtf1 Die Software wird so geliefert, wie sie ist.}")
        Try
            Assert.Contains("Die Software", Shown("de-DE"))
            Assert.Contains("The software is provided as it is.", Shown("de-AT"))
        Finally
            File.Delete(Path.Combine(Folder, "De.rtf"))
        End Try
    End Sub

    <Fact>
    Public Sub WithoutAFileTheBoxKeepsItsDefaultText()
        File.Move(Path.Combine(Folder, "En.rtf"), Path.Combine(Folder, "En.rtf.away"))
        Try
            Assert.Equal(My.Resources.checkFontSize_3, Shown("en-US"))
        Finally
            File.Move(Path.Combine(Folder, "En.rtf.away"), Path.Combine(Folder, "En.rtf"))
        End Try
    End Sub

End Class
