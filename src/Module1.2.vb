''' <summary>
''' Module members are shared, so every form reads and writes this single copy of the state.
''' </summary>
Module Module1
    ''' <summary>
    ''' Ansi marshals strings in the system code page for the A entry point; a return above 32 means
    ''' success.
    ''' </summary>
    Public Declare Ansi Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" ( _
        ByVal hwnd As Long, _
        ByVal lpOperation As String, _
        ByVal lpFile As String, _
        ByVal lpParameters As String, _
        ByVal lpDirectory As String, _
        ByVal nShowCmd As Long) _
        As Long

    Public registered As Boolean
    Public numofnumbers As Integer
    Public preference As Boolean
    Public mainpassword As String
    Public passpref As Boolean
    Public to1 As String
    Public to2 As String
    Public to3 As String
    Public firstname As String
    Public lastname As String
    Public number As String
    Public address As String
    Public citystate As String
    Public zip As String
    Public additional As String
    Public email As String
    Public vloc As Long
    Public passnums As Integer
    Public i As Integer
    Public x As Integer
    Public searchstring As String
    Public temp As String
    Public temp2 As String
    Public wn As String
    Public un As String
    Public up As String
    Public response As Integer
    Public editing As String
    Public FormToGoBackTo As Integer
End Module
