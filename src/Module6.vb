''' <summary>
''' An empty module with no fields, types or methods.
''' </summary>
Module Module6

End Module
