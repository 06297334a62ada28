' Dialog form whose OK button closes it with an OK result and whose link opens a web address.
Imports System.Windows.Forms


Namespace CaldeZo
Public Class PromptPass

    Private Sub PromptPass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Setting DialogResult before Close lets a ShowDialog caller read OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://accounts.example/")
    End Sub
End Class
End Namespace
