' Shows the registration request key, expiry date and remaining term taken from a
' soft-registration object, and accepts an answer key that unlocks the product. Load records the
' object's current answer key, and the unlock button checks the typed key, saving it to the
' settings and closing with OK when it passes. If the form closes without OK and the object's
' answer key no longer matches the recorded one, Closing puts the old key back and checks again.
' Two link labels send the request key to a registration web page or to a new mail message.
Imports EVNODOR.cEVNODOR_Global

Imports HDFrame.SoftReg

Public Class frmRegistration
	''' <summary>
	''' Built by a field initializer, so it exists before Load runs, using the imported RegCode and
	''' RegGeneralKey.
	''' </summary>
	Private _SoftReg As IHDSoftReg = SRFactory.SoftReg(RegCode, RegGeneralKey)

	Private _ProgrammName As String = cEVNODOR_Global.ProductName()
	''' <summary>
	''' Holds the answer key as it was at load; Closing restores it unless the dialog ends with OK.
	''' </summary>
	Private AnswerKeyBuffer As String = String.Empty

	Private Sub SetFormTitel()
		Me.Text = String.Format("{0} - {1} ", "Software Registration", _
				System.Globalization.CultureInfo.CurrentUICulture.NativeName)
	End Sub

	Private Sub frmRegistration_Load( _
				ByVal sender As System.Object, _
				ByVal e As System.EventArgs _
				) Handles MyBase.Load

		SetFormTitel()


		Try

			' If this read or the refresh throws, the unlock button is disabled because there is
			' no baseline key to restore later.
			AnswerKeyBuffer = _SoftReg.Answerkey
			RefreshValues()

		Catch ex As Exception
			MessageBox.Show(ex.Message)
			UnLockButton.Enabled = False
		End Try

		' == Weblink Positionieren
		lblWeb_Link.Left = lblRegKey7.Left + lblRegKey7.Width

	End Sub

	Private Sub UnLockButton_Click( _
			  ByVal sender As System.Object, _
			  ByVal e As System.EventArgs _
			  ) Handles UnLockButton.Click

		' An empty box is ignored, with no check and no change to the status mark.
		If (AnswerKeyTextBox.Text = "") Then _
			Exit Sub

		If _SoftReg.Check(AnswerKeyTextBox.Text) Then

			VisualStatus_RegKey.Status = HDFrame.Windows.VisualStatus.eVisualStatus.valid

			VisualStatus_RegKey.Visible = True
			VisualStatus_RegKey.BringToFront()

			' == Anwendung freischalten
			HDFrame.Setting.SetValue("ProductKey", "AnswerKey", _SoftReg.Answerkey)
			' The value saved is read back from the object after Check, not taken from the text
			' box.
			HDFrame.Setting.Save()

			RefreshValues()

			' Forces the valid mark to paint before Sleep blocks the UI thread for two seconds, so
			' it is visible before the form closes.
			Me.Invalidate()
			Me.Update()
			System.Threading.Thread.Sleep(2000)


			' An OK result makes Closing skip restoring the buffered key.
			Me.DialogResult = Windows.Forms.DialogResult.OK
			Me.Close()
		Else
			VisualStatus_RegKey.Status = HDFrame.Windows.VisualStatus.eVisualStatus.invalid

			VisualStatus_RegKey.Visible = True
			VisualStatus_RegKey.BringToFront()
			Me.Invalidate()
			Me.Update()

			MessageBox.Show( _
				My.Resources.msgSplashRegKeyNotValid, _
				My.Resources.msgCaptionSoftwareRegistration, _
				Windows.Forms.MessageBoxButtons.OK, _
				Windows.Forms.MessageBoxIcon.Warning _
				)
		End If

	End Sub

	Private Sub RefreshValues()
		RequestKeyTextBox.Text = _SoftReg.Requestkey
		' Die Zeilen jetzt in dieser Reihenfolge
		' (Expirationdate, Remainingterm) aufrufen.
		ExpirationDateLabel.Text = _SoftReg.ExpirationDate.ToShortDateString()
		RemainingTermLabel.Text = _SoftReg.RemainingTerm.ToString
	End Sub

	Private Sub frmRegistration_Closing( _
			  ByVal sender As Object, _
			  ByVal e As System.ComponentModel.CancelEventArgs _
			  ) Handles Me.Closing

		' Restores only on a cancelled or failed close where the key differs, then calls Check
		' again.
		If Me.DialogResult <> Windows.Forms.DialogResult.OK AndAlso _
			_SoftReg.Answerkey <> AnswerKeyBuffer Then
			_SoftReg.Answerkey = AnswerKeyBuffer
			_SoftReg.Check()
		End If
	End Sub

	Private Sub AnswerKeyTextBox_LostFocus( _
			ByVal sender As Object, ByVal e As System.EventArgs _
			) Handles AnswerKeyTextBox.LostFocus
		' Hides the last result once focus leaves the box, so it does not go stale while the key
		' is edited.
		VisualStatus_RegKey.Visible = False
	End Sub

	Private Sub lblWeb_Link_LinkClicked( _
				 ByVal sender As System.Object, _
				 ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
				 Handles lblWeb_Link.LinkClicked
		Try
			VisitLink_Dalnono_website()
		Catch ex As Exception
			MessageBox.Show( _
				 My.Resources.WebLink_UnableToOpenLinkThatWasClicked, _
				 cEVNODOR_Global.ProductName(), _
				 MessageBoxButtons.OK, _
				 MessageBoxIcon.Warning)
		End Try
	End Sub

	Private Sub VisitLink_Dalnono_website()
		Dim url As String

		url = "http://registration.example/?id_lc="
		' The query carries a fixed id value and whatever the request key box currently shows.
		url &= String.Format("{0}&reqcode={1}", _
				 49, _
				 RequestKeyTextBox.Text)

		' Opens the URL through the shell; any failure reaches the caller's warning box.
		System.Diagnostics.Process.Start(url)
	End Sub

	Private Sub EMailLabel_LinkClicked( _
	 ByVal sender As System.Object, _
	 ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs _
	 ) Handles EMailLabel.LinkClicked

		'---------------------------------
		' http://support.microsoft.com/kb/305703/de
		'---------------------------------
		Dim s As String
		Dim b As String

		Try
			Using ps As New Process()
				With ps


					' The subject and body values are placed into the mailto string without
					' escaping.
					s = String.Format("?subject={0} {1}", _
						My.Resources.Email_RequestAuthorisationCodeFor, _
						Version)
					b = "&body=" & My.Resources.Email_RequestCode & ": " & RequestKeyTextBox.Text
					.StartInfo.FileName = String.Format( _
						"mailto:{0}{1}{2}", _
						EMailLabel.Text, s, b)

					.StartInfo.UseShellExecute = True
					.StartInfo.RedirectStandardOutput = False
					.Start()

				End With
			End Using
		Catch x As System.ComponentModel.Win32Exception
			' A Win32Exception here means the shell could not start a mail handler, which gets its
			' own message.
			Msg_NoEmailClient()
		Catch ex As Exception
			MessageBox.Show(ex.Message, _ProgrammName, _
				 MessageBoxButtons.OK,MessageBoxIcon.Error)
		End Try
	End Sub
End Class
