Module Module4
    ' Year and Month number counter field.
    Public monthnumber As Integer

    ' Leap day boolean filed.
    Public leap1!

End Module
