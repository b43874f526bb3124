Public Class cCommonMessages

  Public Shared Sub MessageFramework_3_required()
    Dim Msg As String
    Dim MsgTitel As String

    ' The title is the product name, a dash, then the caption resource.
    MsgTitel = System.Windows.Forms.Application.ProductName & " - " & My.Resources.Msg_Framework_3_required_Caption

    Dim Msg_1 As String = My.Resources.Msg_Framework_3_required_0
    Dim Msg_2 As String = My.Resources.Msg_Framework_3_required_1
    Dim Msg_3 As String = My.Resources.Msg_Framework_3_required_2
    Dim Msg_4 As String = My.Resources.Msg_Framework_3_required_3
    Dim Msg_5 As String = My.Resources.Msg_Framework_3_required_4
    Dim Msg_6 As String = My.Resources.Msg_Framework_3_required_5
    Dim Msg_7 As String = My.Resources.Msg_Framework_3_required_6

    ' {0} is the newline, so the text indexes start at 1. Layout is line one, a blank line, lines
    ' two to four, a blank line, then lines five to seven.
    Msg = String.Format("{1}{0}{0}{2}{0}{3}{0}{4}{0}{0}{5}{0}{6}{0}{7}", _
                        Environment.NewLine, _
                        Msg_1, _
                        Msg_2, _
                        Msg_3, _
                        Msg_4, _
                        Msg_5, _
                        Msg_6, _
                        Msg_7 _
                        )

    MessageBox.Show(Msg, MsgTitel, MessageBoxButtons.OK, MessageBoxIcon.Error)
  End Sub

End Class
