''' <summary>
''' Values shared program-wide: the last query a screen ran, and the signed-in user's group.
''' </summary>
Module Varmoduls
    Public sqlval As String = ""
    Public USerBagLogin As String = ""
End Module
