' Stand-in for the program's second hidden text table (Dictionary.Language): the product's texts
' stay hidden, so each entry returns a placeholder, or the plainest value of the form its callers
' need: number formats that CDbl reads back (4, 5, 6), and the stage digits of the configuration
' code that Drag_Drop.lock_conf compares (drive-through 1, inline end 3, pipeliner 6), and the
' key of the scheme tree's root node (22), which Form1.vb:486 names RootNodeKey.
Namespace Global.Dictionary

    Public NotInheritable Class Language

        Public Shared ReadOnly Property Instance As New Language()

        Public Function LoadDictionary(n As Integer) As String
            Select Case n
                Case 4, 5, 6 : Return "G"
                Case 51 : Return "1113"
                Case 52 : Return "113"
                Case 59 : Return "13"
                Case 20 : Return "3"
                Case 57 : Return "6"
                Case 22 : Return AppText.UiStrings.RootNodeKey()
                Case Else : Return "LoadDictionary" & n
            End Select
        End Function

    End Class

End Namespace
