Imports System.Net.NetworkInformation

Public Module Settings
    Public IsFirstRun As Boolean
    Public IsLocked As Boolean
    Public ProgramFilesPath As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' The round-trip time in ms of one echo to host, or the no-reply marker.
    ''' </summary>
    Public Function GetPing(host As String) As String
        Using pinger As New Ping
            Dim reply As PingReply = pinger.Send(host)
            If reply.Status = IPStatus.Success Then Return reply.RoundtripTime.ToString()
        End Using
        Return StartupHelper.DecodeString(ChrW(0))
    End Function
End Module
