' Stand-in for HDFrame.frmLinkedAssemblies, part of an outside library that can't be had here: a
' dialog that lists each assembly loaded in the program with its version.
Imports System.Windows.Forms

Namespace HDFrame

    Public Class frmLinkedAssemblies
        Inherits Form

        Friend ReadOnly lstAssemblies As New ListView()

        Public Sub New()
            Text = "Linked assemblies"
            ClientSize = New Drawing.Size(480, 320)
            lstAssemblies.Dock = DockStyle.Fill
            lstAssemblies.View = View.Details
            lstAssemblies.Columns.Add("Assembly", 300)
            lstAssemblies.Columns.Add("Version", 150)
            For Each a As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim n As Reflection.AssemblyName = a.GetName()
                lstAssemblies.Items.Add(New ListViewItem(New String() {n.Name, n.Version.ToString()}))
            Next
            Controls.Add(lstAssemblies)
        End Sub

    End Class

End Namespace
