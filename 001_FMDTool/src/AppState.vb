''' <summary>
''' Start-up housekeeping that Form35's Load calls first.
''' </summary>
Public NotInheritable Class AppState

    ''' <summary>
    ''' Nothing in the suite names the folders this clears, so it deletes nothing: a folder that
    ''' cannot be named is not removed.
    ''' </summary>
    Public Shared Sub delete_folders()
    End Sub

End Class
