''' <summary>
''' Edits the main form's project reference, which is stored as one slash-separated string. On load
''' it spreads the first six parts into boxes and shows the input file path read-only. Saving joins
''' the boxes back with a string-table separator and writes them to the main form.
''' </summary>
Public Class ProjectInfo

    Private Sub ProjectInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With fewer than six parts the index error is swallowed. For example, "A/B/C" fills three
        ' boxes and leaves the rest unchanged.
        Try
            With Global.App.Calculation.Forms2.FormFactory.MainForm()
                Dim parts() As String = .PrjRefTxt.Text.Split("/"c)
                FirstValueBox.Text = parts(0)
                ThirdValueBox.Text = parts(1)
                FourthValueBox.Text = parts(2)
                FifthValueBox.Text = parts(3)
                SixthValueBox.Text = parts(4)
                SeventhValueBox.Text = parts(5)
            End With

        Catch ex As Exception

        End Try
        ReadOnlyBox.Text = Global.App.Calculation.Forms2.FormFactory.MainForm().InpFileTxt.Text
    End Sub

    Private Sub ok(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        With Global.App.Calculation.Forms2.FormFactory.MainForm()
            ' Joins the boxes in the same order the load split them.
            .PrjRefTxt.Text = FirstValueBox.Text & Global.App.Resources.StringTable.GetString1779() & ThirdValueBox.Text & Global.App.Resources.StringTable.GetString1779() & FourthValueBox.Text & Global.App.Resources.StringTable.GetString1779() & FifthValueBox.Text & Global.App.Resources.StringTable.GetString1779() & SixthValueBox.Text & Global.App.Resources.StringTable.GetString1779() & SeventhValueBox.Text
        End With
        Me.Close()
    End Sub

    Private Sub calcel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Writes nothing back to the main form.
        Me.Close()
    End Sub
End Class
