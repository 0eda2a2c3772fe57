''' <summary>
''' Sent and received counters of the data monitor.
''' </summary>
Module ModCount
    Public SendNum As Integer
    Public RecNum As Integer
End Module
