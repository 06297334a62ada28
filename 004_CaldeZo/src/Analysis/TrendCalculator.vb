' Loads 21 saved values into the numbered input boxes of form E. The routine first totals the
' boxes and stops with a message if the total is zero. Otherwise, when CheckBox16 is checked, it
' copies one grid row into timeram, passes it through CompressorSolver.Molx and writes the row
' back as percentages.
Namespace Analysis
Module TrendCalculator


    Public Sub Calculate()
        Dim timeram(100, 100) As Double
        Dim dv3ram As Double
        Dim m As Double = 0
        Dim dv3 As Double

        Dim ii As Integer
        ' Each i names the control formed by the Bj prefix plus i+9, so i=1 finds suffix 10 and
        ' i=21 finds suffix 30. The write-back loops use the same mapping.
        For i = 1 To 21
            m = m + CDbl(My.Forms.E.Controls.Find(AppText.UiStrings.Bj() + CStr(i + 9), True)(0).Text)

        Next
        If m = 0 Then
            MsgBox(AppText.UiStrings.aXe(), , AppText.UiStrings.aXF())
            Exit Sub
        Else
        End If

        If My.Forms.E.CheckBox16.Checked = True Then
            ' The stored index is one below ii. A value of 4 gives ii=5 and reads grid row 4.
            ii = My.Forms.E.DataGridView3(23, 1).Value + 1
            ' Column 8 picks the source: 1 reads DataGridView55 and 2 reads DataGridView57. Any
            ' other value leaves the boxes as they are.
            If My.Forms.E.DataGridView56(8, 0).Value = 1 Then


                For a = 1 To 21

                    ' Grid columns 15 to 35 match a = 1 to 21.
                    timeram(ii, a) = CDbl(My.Forms.E.DataGridView55(a + 14, ii - 1).Value)

                Next
                CompressorSolver.Molx(dv3ram, dv3, timeram(ii, 1))

                For a = 1 To 21
                    ' Values are shown times 100, so 0.25 becomes 25. Nonzero values are then
                    ' reformatted with the nx pattern.
                    My.Forms.E.Controls.Find(AppText.UiStrings.Bj() + CStr(a + 9), True)(0).Text = CStr(timeram(ii, a) * 100)
                    If timeram(ii, a) <> 0 Then

                        My.Forms.E.Controls.Find(AppText.UiStrings.Bj() + CStr(a + 9), True)(0).Text = Format(timeram(ii, a) * 100, AppText.UiStrings.nx())
                    Else
                    End If

                Next
                My.Forms.E.TextBox10.Text = Format(dv3ram, AppText.UiStrings.Nu())

            End If


            If My.Forms.E.DataGridView56(8, 0).Value = 2 Then

                For a = 1 To 21

                    timeram(ii, a) = CDbl(My.Forms.E.DataGridView57(a + 14, ii - 1).Value)

                Next
                CompressorSolver.Molx(dv3ram, dv3, timeram(ii, 1))

                For a = 1 To 21
                    My.Forms.E.Controls.Find(AppText.UiStrings.Bj() + CStr(a + 9), True)(0).Text = CStr(timeram(ii, a) * 100)
                    If timeram(ii, a) <> 0 Then
                        My.Forms.E.Controls.Find(AppText.UiStrings.Bj() + CStr(a + 9), True)(0).Text = Format(timeram(ii, a) * 100, AppText.UiStrings.nx())
                    Else
                    End If

                Next
                My.Forms.E.TextBox10.Text = Format(dv3ram, AppText.UiStrings.Nu())


            Else

            End If
        Else

        End If


    End Sub

End Module
End Namespace
