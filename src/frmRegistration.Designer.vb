<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistration
    Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generiertes Codefragment"

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		  Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistration))
		  Me.UnLockButton = New System.Windows.Forms.Button
		  Me.AnswerKeyTextBox = New System.Windows.Forms.TextBox
		  Me.lblRegKey5 = New System.Windows.Forms.Label
		  Me.RequestKeyTextBox = New System.Windows.Forms.TextBox
		  Me.lblRegKey4 = New System.Windows.Forms.Label
		  Me.btnAbbrechen = New System.Windows.Forms.Button
		  Me.OKButton = New System.Windows.Forms.Button
		  Me.RemainingTermLabel = New System.Windows.Forms.Label
		  Me.ExpirationDateLabel = New System.Windows.Forms.Label
		  Me.lblRemainingTerm = New System.Windows.Forms.Label
		  Me.lblExpiryDate = New System.Windows.Forms.Label
		  Me.VisualStatus_RegKey = New HDFrame.Windows.VisualStatus
		  Me.lblRegKey8 = New System.Windows.Forms.Label
		  Me.lblRegKey7 = New System.Windows.Forms.Label
		  Me.lblWeb_Link = New System.Windows.Forms.LinkLabel
		  Me.lblRegKey2 = New System.Windows.Forms.Label
		  Me.EMailLabel = New System.Windows.Forms.LinkLabel
		  Me.picInfo = New System.Windows.Forms.PictureBox
		  Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		  Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		  Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		  Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		  CType(Me.picInfo, System.ComponentModel.ISupportInitialize).BeginInit()
		  Me.SuspendLayout()
		  '
		  'UnLockButton
		  '
		  Me.UnLockButton.AccessibleDescription = Nothing
		  Me.UnLockButton.AccessibleName = Nothing
		  resources.ApplyResources(Me.UnLockButton, "UnLockButton")
		  Me.UnLockButton.BackgroundImage = Nothing
		  Me.UnLockButton.Font = Nothing
		  Me.UnLockButton.Name = "UnLockButton"
		  '
		  'AnswerKeyTextBox
		  '
		  Me.AnswerKeyTextBox.AccessibleDescription = Nothing
		  Me.AnswerKeyTextBox.AccessibleName = Nothing
		  resources.ApplyResources(Me.AnswerKeyTextBox, "AnswerKeyTextBox")
		  Me.AnswerKeyTextBox.BackgroundImage = Nothing
		  Me.AnswerKeyTextBox.Font = Nothing
		  Me.AnswerKeyTextBox.Name = "AnswerKeyTextBox"
		  '
		  'lblRegKey5
		  '
		  Me.lblRegKey5.AccessibleDescription = Nothing
		  Me.lblRegKey5.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRegKey5, "lblRegKey5")
		  Me.lblRegKey5.Font = Nothing
		  Me.lblRegKey5.Name = "lblRegKey5"
		  '
		  'RequestKeyTextBox
		  '
		  Me.RequestKeyTextBox.AccessibleDescription = Nothing
		  Me.RequestKeyTextBox.AccessibleName = Nothing
		  resources.ApplyResources(Me.RequestKeyTextBox, "RequestKeyTextBox")
		  Me.RequestKeyTextBox.BackgroundImage = Nothing
		  Me.RequestKeyTextBox.Font = Nothing
		  Me.RequestKeyTextBox.Name = "RequestKeyTextBox"
		  Me.RequestKeyTextBox.ReadOnly = True
		  '
		  'lblRegKey4
		  '
		  Me.lblRegKey4.AccessibleDescription = Nothing
		  Me.lblRegKey4.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRegKey4, "lblRegKey4")
		  Me.lblRegKey4.Font = Nothing
		  Me.lblRegKey4.Name = "lblRegKey4"
		  '
		  'btnAbbrechen
		  '
		  Me.btnAbbrechen.AccessibleDescription = Nothing
		  Me.btnAbbrechen.AccessibleName = Nothing
		  resources.ApplyResources(Me.btnAbbrechen, "btnAbbrechen")
		  Me.btnAbbrechen.BackgroundImage = Nothing
		  Me.btnAbbrechen.CausesValidation = False
		  Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
		  Me.btnAbbrechen.Font = Nothing
		  Me.btnAbbrechen.Name = "btnAbbrechen"
		  '
		  'OKButton
		  '
		  Me.OKButton.AccessibleDescription = Nothing
		  Me.OKButton.AccessibleName = Nothing
		  resources.ApplyResources(Me.OKButton, "OKButton")
		  Me.OKButton.BackgroundImage = Nothing
		  Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
		  Me.OKButton.Font = Nothing
		  Me.OKButton.Name = "OKButton"
		  '
		  'RemainingTermLabel
		  '
		  Me.RemainingTermLabel.AccessibleDescription = Nothing
		  Me.RemainingTermLabel.AccessibleName = Nothing
		  resources.ApplyResources(Me.RemainingTermLabel, "RemainingTermLabel")
		  Me.RemainingTermLabel.Font = Nothing
		  Me.RemainingTermLabel.Name = "RemainingTermLabel"
		  '
		  'ExpirationDateLabel
		  '
		  Me.ExpirationDateLabel.AccessibleDescription = Nothing
		  Me.ExpirationDateLabel.AccessibleName = Nothing
		  resources.ApplyResources(Me.ExpirationDateLabel, "ExpirationDateLabel")
		  Me.ExpirationDateLabel.Font = Nothing
		  Me.ExpirationDateLabel.Name = "ExpirationDateLabel"
		  '
		  'lblRemainingTerm
		  '
		  Me.lblRemainingTerm.AccessibleDescription = Nothing
		  Me.lblRemainingTerm.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRemainingTerm, "lblRemainingTerm")
		  Me.lblRemainingTerm.Font = Nothing
		  Me.lblRemainingTerm.Name = "lblRemainingTerm"
		  '
		  'lblExpiryDate
		  '
		  Me.lblExpiryDate.AccessibleDescription = Nothing
		  Me.lblExpiryDate.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblExpiryDate, "lblExpiryDate")
		  Me.lblExpiryDate.Font = Nothing
		  Me.lblExpiryDate.Name = "lblExpiryDate"
		  '
		  'VisualStatus_RegKey
		  '
		  Me.VisualStatus_RegKey.AccessibleDescription = Nothing
		  Me.VisualStatus_RegKey.AccessibleName = Nothing
		  resources.ApplyResources(Me.VisualStatus_RegKey, "VisualStatus_RegKey")
		  Me.VisualStatus_RegKey.BackColor = System.Drawing.Color.Transparent
		  Me.VisualStatus_RegKey.BackgroundImage = Nothing
		  Me.VisualStatus_RegKey.Font = Nothing
		  Me.VisualStatus_RegKey.Name = "VisualStatus_RegKey"
		  Me.VisualStatus_RegKey.Status = HDFrame.Windows.VisualStatus.eVisualStatus.invalid
		  '
		  'lblRegKey8
		  '
		  Me.lblRegKey8.AccessibleDescription = Nothing
		  Me.lblRegKey8.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRegKey8, "lblRegKey8")
		  Me.lblRegKey8.BackColor = System.Drawing.Color.Transparent
		  Me.lblRegKey8.Name = "lblRegKey8"
		  '
		  'lblRegKey7
		  '
		  Me.lblRegKey7.AccessibleDescription = Nothing
		  Me.lblRegKey7.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRegKey7, "lblRegKey7")
		  Me.lblRegKey7.BackColor = System.Drawing.Color.Transparent
		  Me.lblRegKey7.Name = "lblRegKey7"
		  '
		  'lblWeb_Link
		  '
		  Me.lblWeb_Link.AccessibleDescription = Nothing
		  Me.lblWeb_Link.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblWeb_Link, "lblWeb_Link")
		  Me.lblWeb_Link.Font = Nothing
		  Me.lblWeb_Link.Name = "lblWeb_Link"
		  Me.lblWeb_Link.TabStop = True
		  '
		  'lblRegKey2
		  '
		  Me.lblRegKey2.AccessibleDescription = Nothing
		  Me.lblRegKey2.AccessibleName = Nothing
		  resources.ApplyResources(Me.lblRegKey2, "lblRegKey2")
		  Me.lblRegKey2.BackColor = System.Drawing.Color.Transparent
		  Me.lblRegKey2.Name = "lblRegKey2"
		  '
		  'EMailLabel
		  '
		  Me.EMailLabel.AccessibleDescription = Nothing
		  Me.EMailLabel.AccessibleName = Nothing
		  resources.ApplyResources(Me.EMailLabel, "EMailLabel")
		  Me.EMailLabel.Font = Nothing
		  Me.EMailLabel.Name = "EMailLabel"
		  Me.EMailLabel.TabStop = True
		  '
		  'picInfo
		  '
		  Me.picInfo.AccessibleDescription = Nothing
		  Me.picInfo.AccessibleName = Nothing
		  resources.ApplyResources(Me.picInfo, "picInfo")
		  Me.picInfo.BackgroundImage = Nothing
		  Me.picInfo.Font = Nothing
		  Me.picInfo.Image = My.Resources.Resources.Information32
		  Me.picInfo.ImageLocation = Nothing
		  Me.picInfo.InitialImage = My.Resources.Resources.Information32
		  Me.picInfo.Name = "picInfo"
		  Me.picInfo.TabStop = False
		  '
		  'ShapeContainer1
		  '
		  Me.ShapeContainer1.AccessibleDescription = Nothing
		  Me.ShapeContainer1.AccessibleName = Nothing
		  resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
		  Me.ShapeContainer1.BackgroundImage = Nothing
		  Me.ShapeContainer1.Font = Nothing
		  Me.ShapeContainer1.Name = "ShapeContainer1"
		  Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
		  Me.ShapeContainer1.TabStop = False
		  '
		  'LineShape3
		  '
		  resources.ApplyResources(Me.LineShape3, "LineShape3")
		  Me.LineShape3.Name = "LineShape3"
		  '
		  'LineShape2
		  '
		  resources.ApplyResources(Me.LineShape2, "LineShape2")
		  Me.LineShape2.Name = "LineShape2"
		  '
		  'LineShape1
		  '
		  resources.ApplyResources(Me.LineShape1, "LineShape1")
		  Me.LineShape1.Name = "LineShape1"
		  '
		  'frmRegistration
		  '
		  Me.AcceptButton = Me.OKButton
		  Me.AccessibleDescription = Nothing
		  Me.AccessibleName = Nothing
		  resources.ApplyResources(Me, "$this")
		  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		  Me.BackgroundImage = Nothing
		  Me.CancelButton = Me.btnAbbrechen
		  Me.Controls.Add(Me.picInfo)
		  Me.Controls.Add(Me.lblRegKey8)
		  Me.Controls.Add(Me.lblRegKey7)
		  Me.Controls.Add(Me.lblWeb_Link)
		  Me.Controls.Add(Me.lblRegKey2)
		  Me.Controls.Add(Me.EMailLabel)
		  Me.Controls.Add(Me.VisualStatus_RegKey)
		  Me.Controls.Add(Me.UnLockButton)
		  Me.Controls.Add(Me.AnswerKeyTextBox)
		  Me.Controls.Add(Me.lblRegKey5)
		  Me.Controls.Add(Me.RequestKeyTextBox)
		  Me.Controls.Add(Me.lblRegKey4)
		  Me.Controls.Add(Me.btnAbbrechen)
		  Me.Controls.Add(Me.OKButton)
		  Me.Controls.Add(Me.RemainingTermLabel)
		  Me.Controls.Add(Me.ExpirationDateLabel)
		  Me.Controls.Add(Me.lblRemainingTerm)
		  Me.Controls.Add(Me.lblExpiryDate)
		  Me.Controls.Add(Me.ShapeContainer1)
		  Me.Font = Nothing
		  Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		  Me.Name = "frmRegistration"
		  Me.ShowInTaskbar = False
		  CType(Me.picInfo, System.ComponentModel.ISupportInitialize).EndInit()
		  Me.ResumeLayout(False)
		  Me.PerformLayout()

	 End Sub
	 Friend WithEvents UnLockButton As System.Windows.Forms.Button
	 Friend WithEvents AnswerKeyTextBox As System.Windows.Forms.TextBox
	 Friend WithEvents lblRegKey5 As System.Windows.Forms.Label
	 Friend WithEvents RequestKeyTextBox As System.Windows.Forms.TextBox
	 Friend WithEvents lblRegKey4 As System.Windows.Forms.Label
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents RemainingTermLabel As System.Windows.Forms.Label
    Friend WithEvents ExpirationDateLabel As System.Windows.Forms.Label
    Friend WithEvents lblRemainingTerm As System.Windows.Forms.Label
    Friend WithEvents lblExpiryDate As System.Windows.Forms.Label
    Friend WithEvents VisualStatus_RegKey As HDFrame.Windows.VisualStatus
	 Friend WithEvents lblRegKey8 As System.Windows.Forms.Label
	 Friend WithEvents lblRegKey7 As System.Windows.Forms.Label
	 Friend WithEvents lblWeb_Link As System.Windows.Forms.LinkLabel
	 Friend WithEvents lblRegKey2 As System.Windows.Forms.Label
	 Friend WithEvents EMailLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape

#End Region
End Class
