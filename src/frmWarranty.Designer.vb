<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWarranty
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWarranty))
        Me.lblWarranty = New System.Windows.Forms.Label
        Me.Panel = New System.Windows.Forms.Panel
        Me.rtfBox = New System.Windows.Forms.RichTextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblWarranty
        '
        Me.lblWarranty.BackColor = System.Drawing.SystemColors.Window
        Me.lblWarranty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarranty.Image = Global.EVNODOR.My.Resources.Resources.Dalnono_32x32
        Me.lblWarranty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWarranty.Location = New System.Drawing.Point(0, 0)
        Me.lblWarranty.Name = "lblWarranty"
        Me.lblWarranty.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblWarranty.Size = New System.Drawing.Size(667, 45)
        Me.lblWarranty.TabIndex = 1
        Me.lblWarranty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel
        '
        Me.Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel.Controls.Add(Me.rtfBox)
        Me.Panel.Location = New System.Drawing.Point(-2, 47)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(669, 251)
        Me.Panel.TabIndex = 2
        '
        'rtfBox
        '
        Me.rtfBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtfBox.Location = New System.Drawing.Point(0, 0)
        Me.rtfBox.Name = "rtfBox"
        Me.rtfBox.Size = New System.Drawing.Size(669, 251)
        Me.rtfBox.TabIndex = 0
        Me.rtfBox.Text = Global.EVNODOR.My.Resources.Resources.checkFontSize_3
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOk.Location = New System.Drawing.Point(565, 304)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmWarranty
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOk
        Me.ClientSize = New System.Drawing.Size(666, 339)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.lblWarranty)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWarranty"
        Me.ShowInTaskbar = False
        Me.Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblWarranty As System.Windows.Forms.Label
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents rtfBox As System.Windows.Forms.RichTextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
