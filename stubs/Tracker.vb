' Stand-in for the usage tracker, an outside service: it sends nothing and only keeps what it is
' told, page and value, in the order it was told.

Public Module Tracker
    Public ReadOnly Visits As New List(Of KeyValuePair(Of String, Integer))

    Public Sub TrackPage(page As String, value As Integer)
        Visits.Add(New KeyValuePair(Of String, Integer)(page, value))
    End Sub
End Module
