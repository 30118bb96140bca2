''' <summary>
''' Holds five project-wide public String fields, each Nothing until some code assigns it.
''' </summary>
Module varibleShift
    Public TidTime As String
    Public TstartTime As String
    Public TstopTime As String
    Public TrelaxTime As String
    Public TdayTime As String
End Module
