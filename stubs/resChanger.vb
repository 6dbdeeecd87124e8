' Stand-in for the display's resolution changer: the screen is a device that can't be set from
' here, so changeRes leaves it as it is.
Module resChanger
    Public Sub changeRes(ByVal width As Integer, ByVal height As Integer)
    End Sub
End Module
