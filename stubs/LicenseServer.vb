' Stand-in for the vendor's licence server, which can't be had here: it refuses every unlock code,
' so no restricted feature is ever unlocked through it.

''' <summary>
''' Asks the licence server whether an unlock code unlocks the features of the given request codes.
''' </summary>
Public Class LicenseServer
    Public Shared Function Unlock(ByVal unlockCode As String, ByVal requestCodes As String()) As Boolean
        Return False
    End Function
End Class
