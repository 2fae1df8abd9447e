''' <summary>
''' Holds one shared string field, speeddialtitle, visible program-wide.
''' </summary>
Module Module10
    Public speeddialtitle As String

End Module
