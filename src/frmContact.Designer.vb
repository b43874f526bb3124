<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmContact
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContact))
        Me.lblCompany = New System.Windows.Forms.Label
        Me.lblAdresss_1 = New System.Windows.Forms.Label
        Me.lblAdresss_2 = New System.Windows.Forms.Label
        Me.lblHeaderTechnic = New System.Windows.Forms.Label
        Me.lblNameTechnic = New System.Windows.Forms.Label
        Me.lblTelTechnic = New System.Windows.Forms.Label
        Me.lblFaxTechnic = New System.Windows.Forms.Label
        Me.linkLabel_EMail_Technic = New System.Windows.Forms.LinkLabel
        Me.lblSales = New System.Windows.Forms.Label
        Me.lblNameResponsSales = New System.Windows.Forms.Label
        Me.lblTelSales = New System.Windows.Forms.Label
        Me.lblFaxSales = New System.Windows.Forms.Label
        Me.lblAux_1 = New System.Windows.Forms.Label
        Me.lblAux2 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.LinkLabelEMailSales = New System.Windows.Forms.LinkLabel
        Me.lblEMailDesc0 = New System.Windows.Forms.Label
        Me.lblEMailDesc1 = New System.Windows.Forms.Label
        Me.PanelBackground = New System.Windows.Forms.Panel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelBackground.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCompany
        '
        resources.ApplyResources(Me.lblCompany, "lblCompany")
        Me.lblCompany.Name = "lblCompany"
        '
        'lblAdresss_1
        '
        resources.ApplyResources(Me.lblAdresss_1, "lblAdresss_1")
        Me.lblAdresss_1.Name = "lblAdresss_1"
        '
        'lblAdresss_2
        '
        resources.ApplyResources(Me.lblAdresss_2, "lblAdresss_2")
        Me.lblAdresss_2.Name = "lblAdresss_2"
        '
        'lblHeaderTechnic
        '
        resources.ApplyResources(Me.lblHeaderTechnic, "lblHeaderTechnic")
        Me.lblHeaderTechnic.Name = "lblHeaderTechnic"
        '
        'lblNameTechnic
        '
        resources.ApplyResources(Me.lblNameTechnic, "lblNameTechnic")
        Me.lblNameTechnic.Name = "lblNameTechnic"
        '
        'lblTelTechnic
        '
        resources.ApplyResources(Me.lblTelTechnic, "lblTelTechnic")
        Me.lblTelTechnic.Name = "lblTelTechnic"
        '
        'lblFaxTechnic
        '
        resources.ApplyResources(Me.lblFaxTechnic, "lblFaxTechnic")
        Me.lblFaxTechnic.Name = "lblFaxTechnic"
        '
        'linkLabel_EMail_Technic
        '
        resources.ApplyResources(Me.linkLabel_EMail_Technic, "linkLabel_EMail_Technic")
        Me.linkLabel_EMail_Technic.Name = "linkLabel_EMail_Technic"
        Me.linkLabel_EMail_Technic.TabStop = True
        '
        'lblSales
        '
        resources.ApplyResources(Me.lblSales, "lblSales")
        Me.lblSales.Name = "lblSales"
        '
        'lblNameResponsSales
        '
        resources.ApplyResources(Me.lblNameResponsSales, "lblNameResponsSales")
        Me.lblNameResponsSales.Name = "lblNameResponsSales"
        '
        'lblTelSales
        '
        resources.ApplyResources(Me.lblTelSales, "lblTelSales")
        Me.lblTelSales.Name = "lblTelSales"
        '
        'lblFaxSales
        '
        resources.ApplyResources(Me.lblFaxSales, "lblFaxSales")
        Me.lblFaxSales.Name = "lblFaxSales"
        '
        'lblAux_1
        '
        resources.ApplyResources(Me.lblAux_1, "lblAux_1")
        Me.lblAux_1.Name = "lblAux_1"
        '
        'lblAux2
        '
        resources.ApplyResources(Me.lblAux2, "lblAux2")
        Me.lblAux2.Name = "lblAux2"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'LinkLabelEMailSales
        '
        resources.ApplyResources(Me.LinkLabelEMailSales, "LinkLabelEMailSales")
        Me.LinkLabelEMailSales.Name = "LinkLabelEMailSales"
        Me.LinkLabelEMailSales.TabStop = True
        '
        'lblEMailDesc0
        '
        resources.ApplyResources(Me.lblEMailDesc0, "lblEMailDesc0")
        Me.lblEMailDesc0.Name = "lblEMailDesc0"
        '
        'lblEMailDesc1
        '
        resources.ApplyResources(Me.lblEMailDesc1, "lblEMailDesc1")
        Me.lblEMailDesc1.Name = "lblEMailDesc1"
        '
        'PanelBackground
        '
        resources.ApplyResources(Me.PanelBackground, "PanelBackground")
        Me.PanelBackground.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PanelBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackground.Controls.Add(Me.lblCompany)
        Me.PanelBackground.Controls.Add(Me.lblAdresss_1)
        Me.PanelBackground.Controls.Add(Me.lblAdresss_2)
        Me.PanelBackground.Controls.Add(Me.lblHeaderTechnic)
        Me.PanelBackground.Controls.Add(Me.lblNameTechnic)
        Me.PanelBackground.Controls.Add(Me.lblTelTechnic)
        Me.PanelBackground.Controls.Add(Me.lblFaxTechnic)
        Me.PanelBackground.Controls.Add(Me.linkLabel_EMail_Technic)
        Me.PanelBackground.Controls.Add(Me.lblSales)
        Me.PanelBackground.Controls.Add(Me.lblNameResponsSales)
        Me.PanelBackground.Controls.Add(Me.lblTelSales)
        Me.PanelBackground.Controls.Add(Me.lblFaxSales)
        Me.PanelBackground.Controls.Add(Me.lblAux_1)
        Me.PanelBackground.Controls.Add(Me.lblAux2)
        Me.PanelBackground.Controls.Add(Me.LinkLabelEMailSales)
        Me.PanelBackground.Controls.Add(Me.lblEMailDesc0)
        Me.PanelBackground.Controls.Add(Me.lblEMailDesc1)
        Me.PanelBackground.Controls.Add(Me.ShapeContainer1)
        Me.PanelBackground.Name = "PanelBackground"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        resources.ApplyResources(Me.LineShape3, "LineShape3")
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        resources.ApplyResources(Me.LineShape2, "LineShape2")
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        resources.ApplyResources(Me.LineShape1, "LineShape1")
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackgroundImage = My.Resources.Dalnono_Logo_New_Contact
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'frmContact
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelBackground)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmContact"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.PanelBackground.ResumeLayout(False)
        Me.PanelBackground.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblAdresss_1 As System.Windows.Forms.Label
    Friend WithEvents lblAdresss_2 As System.Windows.Forms.Label
    Friend WithEvents lblHeaderTechnic As System.Windows.Forms.Label
    Friend WithEvents lblNameTechnic As System.Windows.Forms.Label
    Friend WithEvents lblTelTechnic As System.Windows.Forms.Label
    Friend WithEvents lblFaxTechnic As System.Windows.Forms.Label
    Friend WithEvents linkLabel_EMail_Technic As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSales As System.Windows.Forms.Label
    Friend WithEvents lblNameResponsSales As System.Windows.Forms.Label
    Friend WithEvents lblTelSales As System.Windows.Forms.Label
    Friend WithEvents lblFaxSales As System.Windows.Forms.Label
    Friend WithEvents lblAux_1 As System.Windows.Forms.Label
    Friend WithEvents lblAux2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents LinkLabelEMailSales As System.Windows.Forms.LinkLabel
    Friend WithEvents lblEMailDesc0 As System.Windows.Forms.Label
    Friend WithEvents lblEMailDesc1 As System.Windows.Forms.Label
    Friend WithEvents PanelBackground As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
