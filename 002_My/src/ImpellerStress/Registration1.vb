Namespace ImpellerStress

    ''' <summary>
    ''' The registration dialog of the licence check: TextBox2 shows this machine's ID, the user
    ''' types the key into TextBox1; OK submits it, Cancel refuses.
    ''' </summary>
    Public Class Registration1
        Inherits System.Windows.Forms.Form

        Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(90, 44), .Width = 300}
        Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(90, 12), .Width = 300, .ReadOnly = True}

        Public Sub New()
            Dim ok As New Button With {.Text = NameOf(DialogResult.OK), .DialogResult = DialogResult.OK, .Location = New Point(234, 80)}
            Dim cancel As New Button With {.Text = NameOf(DialogResult.Cancel), .DialogResult = DialogResult.Cancel, .Location = New Point(315, 80)}
            Controls.AddRange({New Label With {.Text = NameOf(TextBox2), .Location = New Point(8, 15), .AutoSize = True}, TextBox2,
                               New Label With {.Text = NameOf(TextBox1), .Location = New Point(8, 47), .AutoSize = True}, TextBox1, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
            ClientSize = New Size(402, 115)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            Text = NameOf(Registration1)
        End Sub
    End Class

End Namespace
