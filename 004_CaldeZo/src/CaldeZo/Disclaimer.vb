' Shows disclaimer text loaded from a file and asks the user to accept it before the form closes
' with an OK result.
Imports System.IO

Namespace CaldeZo
Public Class Disclaimer

#Region " Accept Checkbox "
    ''' <summary>
    ''' Continue is enabled only while the box is ticked; its click resets both.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Button1.Enabled = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' For a form shown with ShowDialog, the caller reads this OK as acceptance.
        DialogResult = Windows.Forms.DialogResult.OK
        CheckBox1.Checked = False
        Button1.Enabled = False
        Me.Close()
    End Sub

    Private Sub Disclaimer_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

#End Region

#Region " Contents "

    Private Sub Disclaimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A path with no drive letter resolves against the current drive's root, and ReadAllText
        ' throws if the file is missing.
        RichTextBox1.Text = File.ReadAllText("\PDF\Disclaimer.txt")

    End Sub

#End Region

End Class
End Namespace
