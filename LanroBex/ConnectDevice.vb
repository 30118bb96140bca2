''' <summary>
''' Opens network links to attendance devices through two external calls. ConnectG6 keeps the handle
''' from FK_ConnectNet in the shared nHandleindex and returns it as a Boolean, so any nonzero handle
''' gives True. ConnectG8 returns -1 when OpenCommPort reports True and 0 otherwise. An exception
''' yields False or 0 respectively.
''' </summary>
Module ConnectDevice
    Public nHandleindex As Integer

    Public Function ConnectG6(ByVal sIP As String, ByVal sMachine As Integer, ByVal sPort As Integer) As Boolean
        Try
            nHandleindex = FK_ConnectNet(sMachine, sIP, sPort, 500, 0, 0, 1261)
            If nHandleindex = 1 Then
                Return CBool(nHandleindex)
            Else
                Return CBool(nHandleindex)
            End If
        Catch ex As Exception

        End Try
    End Function

    Public Function ConnectG8(ByVal sIP As String, ByVal sMachine As Integer, ByVal sPort As Integer) As Integer
        Try
            If callGseries8.OpenCommPort(sMachine, 115200, sMachine, sIP, sPort, 0, 1) = True Then
                Return -1
            End If
            Return 0
        Catch ex As Exception
            Exit Function
        End Try
    End Function
End Module
