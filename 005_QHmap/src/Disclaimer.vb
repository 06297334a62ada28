' Loads disclaimer text from a file and returns OK once the box is ticked and the button clicked.
' Before closing, the click resets the box and button, so a reused instance starts unchecked.
Imports System.IO

Public Class Disclaimer

    ''' <summary>
    ''' The button is enabled only while the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Button1.Enabled = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        CheckBox1.Checked = False
        Button1.Enabled = False
        Close()

    End Sub

    Private Sub Disclaimer_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub Disclaimer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' File.ReadAllText throws if the path is missing or unreadable.
        RichTextBox1.Text = File.ReadAllText(App.Resources.StringTable.DisclaimerFilePath())
    End Sub
End Class
