Imports System.io
Module Module7
    ' Temporary variable length character string.
    Public temphold As String

    ' Temporary variable length character string.
    Public message2 As String

    Public FileLength As Long

    ' Text length variable stores the length of the entered text for the push-button drawer.
    Public textlength As Integer

    ' Temporary variable length character string.
    Public string1 As String

    ' Temporary variable length character string.
    Public string2 As String

    ' Temporary variable length character string.
    Public string3 As String

    ' Variable for user input stored in a grendient variables.
    Public menuinput As String

    ' Variable for user input stored in a grendient variables.
    Public teams_main_menu_final As String


    ' Variable for user input stored in a grendient variables.
    Public teamsinput As String

    ' Record variable location number.
    Public rrrecord As String

    Public currentfilelocation As Long

    Public onelement As String

    Public currentloc As Long

    Public currentrecord As String

    Public currentcounter As Integer
End Module
