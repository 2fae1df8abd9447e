Module Module3
    Public calenderinstr1 As Boolean
    ' Account profile information variable length character field.
    Public guru As String

    ' Verify user logged in filed, and password
    ' Boolean Field
    Public userverified As Boolean

    ' Verify Current Password
    ' Boolean Field
    Public currentpass As String

    ' Verify Current Password
    ' Boolean Field
    Public finduser As Integer
    Public findlist As Integer
    Public findgroup As Integer
    Public path As String
    ' Variable length character string.
    Public entry As String

    ' Temporary variable length character string.
    Public temp3 As String

    ' Temporary variable length character string.
    Public exists1 As Boolean

    ' Temporary counter variable.
    Public counter4 As Integer

    ' Temporary counter variable.
    Public counter5 As Integer

    ' Temporary counter variable.
    Public counter6 As Integer

    ' Temporary counter variable.
    Public counter7 As Integer

End Module
