Imports Xunit

Public Class CommonMessagesTests

    <Fact>
    Public Sub Framework3RequiredShowsItsSevenLinesUnderTheProductTitle()
        ' The message runs on its own UI thread through StartUi, and this thread closes it by its
        ' caption: the product name, a dash and the caption resource.
        StartUi(Sub() cCommonMessages.MessageFramework_3_required())
        Dim text As String = CloseMessageBox("EVNODOR - " & My.Resources.Msg_Framework_3_required_Caption)
        ' The two empty strings give the two blank lines.
        Assert.Equal(String.Join(Environment.NewLine, My.Resources.Msg_Framework_3_required_0, "",
                                 My.Resources.Msg_Framework_3_required_1, My.Resources.Msg_Framework_3_required_2, My.Resources.Msg_Framework_3_required_3, "",
                                 My.Resources.Msg_Framework_3_required_4, My.Resources.Msg_Framework_3_required_5, My.Resources.Msg_Framework_3_required_6), text)
    End Sub

End Class
