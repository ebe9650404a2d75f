' Stands in for the toolkit's licence server: it always refuses, so the status stays unlicensed.
Public Class License
    Public ReadOnly Property Status As String = "Unlicensed"
    Public Property LastError As String

    ''' <summary>Tries to activate the registration key; every key is refused.</summary>
    Public Function Activate(key As String) As Boolean
        LastError = "The key was refused: no licence server can be reached."
        Return False
    End Function
End Class
