Imports System.IO
Imports System.Reflection

Public Class cEVNODOR_Global
  Public Shared Version As String = "1.30.00"
  Public Shared IsBeta As Boolean = False
  Private Shared _isICT_Version As Boolean = False
  Public Shared StartupPath As String

  Public Shared ReadyForPreview As Boolean = True

  Public Shared IsGlobalDebug As Boolean = False

  Public Shared RegCode As String = "22A"
  Public Shared RegGeneralKey As String = "<REG_GENERAL_KEY>"
  Public Shared VerifyHash As String = "<VERIFY_HASH>"


  ''' <summary>
  ''' wir legen die aktuelle Kultur hier fest
  ''' damit sie für alle Ebenen immer zur Verfügung steht
  ''' </summary>
  Public Shared _CurrentCulture As System.Globalization.CultureInfo
  Public Shared KeyOk As Boolean = False

  Shared Sub New()
    Dim f As FileInfo = New FileInfo(GetType(cEVNODOR_Global).Assembly.CodeBase.Replace("file:///", ""))
    StartupPath = f.DirectoryName & "\"

  End Sub

  Public Shared Function ProductName() As String
    Return Application.ProductName
  End Function

  Public Shared Sub Msg_NoEmailClient()


    Dim NL As String = Environment.NewLine
    Dim Msg_1 As String = My.Resources.Msg_NoEmailClient_1
    Dim Msg_2 As String = My.Resources.Msg_NoEmailClient_2
    Dim Msg_3 As String = My.Resources.Msg_NoEmailClient_3
    Dim Msg As String
    Dim MsgTitel As String = My.Resources.Msg_NoEmailClient_0

    ' Any failure while building or showing the message is swallowed, so the caller carries on.
    Try
      ' The three lines are separated by single newlines.
      Msg = String.Format("{1}{0}{2}{0}{3}", NL, Msg_1, Msg_2, Msg_3)
      MessageBox.Show(Msg, MsgTitel, MessageBoxButtons.OK, MessageBoxIcon.Error)
    Catch ex As Exception
      Exit Sub
    End Try

  End Sub


  Public Shared Property IsICT_Version() As Boolean
    Get
      Return _isICT_Version
    End Get
    Set(ByVal value As Boolean)
      _isICT_Version = value
    End Set
  End Property


End Class
