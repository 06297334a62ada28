Namespace ImpellerStress

    ''' <summary>
    ''' The activation dialog of the licence check: TextBox2 takes the activation code (three
    ''' digits of validity days, then the encoded start date), TextBox3 its check value.
    ''' </summary>
    Public Class Form3
        Inherits System.Windows.Forms.Form

        Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(90, 12), .Width = 300}
        Friend WithEvents TextBox3 As New TextBox With {.Location = New Point(90, 44), .Width = 300}

        Public Sub New()
            Dim ok As New Button With {.Text = NameOf(DialogResult.OK), .DialogResult = DialogResult.OK, .Location = New Point(234, 80)}
            Dim cancel As New Button With {.Text = NameOf(DialogResult.Cancel), .DialogResult = DialogResult.Cancel, .Location = New Point(315, 80)}
            Controls.AddRange({New Label With {.Text = NameOf(TextBox2), .Location = New Point(8, 15), .AutoSize = True}, TextBox2,
                               New Label With {.Text = NameOf(TextBox3), .Location = New Point(8, 47), .AutoSize = True}, TextBox3, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
            ClientSize = New Size(402, 115)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            Text = NameOf(Form3)
        End Sub
    End Class

End Namespace
