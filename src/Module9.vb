Module Module9
    ' Phone number variable long field for start locaions of fixed length strings for broadcasting.
    Public mainstart As Long

    ' Database file name.
    Public dbfile As String

    Public backdbfile As String

    ' Database name at D database.
    Public dbname As String

    ' Entry to load a new list.
    Public ent_list As String
End Module
