Module Module2
    ' Temporary variable length character string.
    Public line1 As String

    ' Temporary variable length character string.
    Public newline As String

    ' Change variable field is boolean to show change.
    Public change As Boolean

    ' Variable length character string recording the profile of the user.
    Public visitor As String

    ' Variable length character string storing the speicifc username.
    Public fullname As String

    ' Message temporary Boolean variable.
    Public message As Boolean

    ' Variable length character string needed to setup the user profile.
    Public usrname As String

    ' Variable length character string needed to setup the user profile.
    Public usrcompany As String

    ' User filter character list for a certain filter string.
    Public vfilter As String

    ' Filter loader vairable length character string.
    Public filterstring As String

    ' Temporary variable length character string.
    Public loadstring As String

    ' Temporary variable length character string.
    Public groupstring As String

    ' Temporary variable length character string.
    Public profilestring As String

    ' Temporary variable length character string.
    Public delstring As String

    ' Temporary variable length character string.
    Public buttonchange As Integer

    ' Temporary Integer variable.
    Public temp_start_form As Integer

End Module
