''' <summary>
''' About dialog whose title shows the running build's version; its link and buttons open the EULA
''' dialog modally or pass a web address to the shell.
''' </summary>
Public Class frmAbout

    Private Sub llALVELIAHome_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llALVELIAHome.LinkClicked
        ' The address comes from the link label's Tag, not its visible text.
        System.Diagnostics.Process.Start(llALVELIAHome.Tag.ToString)
    End Sub

    Private Sub btnShowEULA_Click(sender As Object, e As EventArgs) Handles btnShowEULA.Click
        ' show EULA
        frmEULA.ShowDialog()
    End Sub

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ProductVersion is read from the assembly's version attributes, so the title follows each
        ' build.
        Me.Text = "About Conan Admin Tool CAT v" & Application.ProductVersion
    End Sub

    Private Sub btnDonate_Click(sender As Object, e As EventArgs) Handles btnDonate.Click
        System.Diagnostics.Process.Start("http://www.jffgaming.example/dbtech-donate/conan-admin-tool-cat.3/drive")
    End Sub
End Class
