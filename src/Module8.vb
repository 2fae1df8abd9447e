Module Module8
    ' View byte variable long field variable.
    Public viewbyte As Long

    Public viewbute As Long
End Module
