Imports System.IO
Imports System.data
Imports System.data.oledb
''' <summary>
''' Module members are shared, so every form reads and writes this single copy of the state.
''' </summary>
Module Module1
    ' Public Function of a string to replace caharecter provided
    ' Requires String , Character to remove
    ' Returns clean string
    Public Function RemoveChars(ByVal pFilter As String, ByVal pCharacter As Char) As String
        Return (pFilter.Replace(pCharacter, ""))
    End Function

    ' Version = 1.2.3.4
    ' Major Version = 100000000
    ' Minor Version = 00100000
    ' Build Version = 00000010
    ' FullRevision  = 00000004
    Public Function ConvertVersion(ByVal MajorVersion As Integer, ByVal MinorVersion As Integer, ByVal BuildVersion As Integer, ByVal FullRevision As Integer) As Integer
        Dim zMajorVersion As String = MajorVersion.ToString
        If MinorVersion < 10 Then
            zMajorVersion = zMajorVersion & "0" & MinorVersion.ToString
        Else
            zMajorVersion = zMajorVersion & MinorVersion.ToString
        End If
        If BuildVersion < 10 Then
            zMajorVersion = zMajorVersion & "0" & BuildVersion.ToString
        Else
            zMajorVersion = zMajorVersion & BuildVersion.ToString
        End If
        If FullRevision < 10 Then
            zMajorVersion = zMajorVersion & "0" & FullRevision.ToString
        Else
            zMajorVersion = zMajorVersion & FullRevision.ToString
        End If
        Return zMajorVersion
    End Function

    Public calenderinstr As Boolean
    ' Temporary variable length character string.
    Public vstr As String

    ' Temporary variable date for birthday display.
    Public vdate As Date

    ' Temporary variable length character string.
    Public UserInput As String

    ' Variable length character string to load the name of the contact list to be
    ' loaded.
    Public listname As String

    ' Temporary variable length character string.
    Public listtotal As Integer

    ' Variable length character string to receive the contacts drop-down box list.
    Public DropDown As String

    ' Variable length character string to receive the contacts drop-down box list.
    Public DropDown1 As String

    ' Variable length character string to receive the contacts drop-down box list.
    Public DropDownGroup As String

    ' Variable length character string to receive the group member drop-down boxes list.
    Public zDropDown As String

    ' ListBox array of group names, for all groups.
    Public allgroups() As String

    ' Temporary Integer field for total groups.
    Public totalgroups As Integer

    ' Temporary Integer field for total groups.
    Public killfile As Boolean

    ' Temporary record type field.
    Public rrecord As Integer

    ' Temporary counter variable.
    Public counter As Integer

    ' Temporary counter variable.
    Public counter1 As Integer

    ' Temporary counter variable.
    Public counter2 As Integer

    ' Variable length string used to widen the screen.
    <VBFixedString(100)> Public vstr1 As String

    ' Variable length string used to widen the screen.
    <VBFixedString(100)> Public vstr2 As String

    ' Variable length string used to widen the screen.
    <VBFixedString(100)> Public vstr3 As String

    ' Variable length string used to widen the screen.
    <VBFixedString(100)> Public vstr4 As String

    ' Contact name number display variable.
    Public rrec As String

    ' Temporary fiel used to print the databse.
    Public rprint As String

    ' Field used to verify if a print range entered by a user is valid.
    Public rprintstg As String

    ' File used to verify that mulitple fields are not re-put that the end of a list.
    Public lrec As String

    ' ListBox array used to store the groups members list box.
    Public zgroup() As String

    ' Variable that stores the millennium. Date 21st century.
    Public millennium As Integer

    ' Temporary variable used to verify user input.
    Public rvalid As String

    'Start Form to be called.
    Public start_form As Integer

    Public locationcheck As Integer

    Public FormToGoBackTo As Integer

    ' Variable length character string to confirm display of the first name.
    Public standard1 As String

    ' Variable length character string to confirm display of the last name.
    Public standard2 As String

    ' Variable length character string to confirm display of the first name.
    Public delete!

    ' Variable length character string used to load the phone extension number.
    Public vexten As String

    ' Variable length character string used to load the World Wide Web URL.
    Public vurl As String

    ' Temporary counter variable.
    Public counter3 As Integer

    ' Temporary variable length character string.
    Public alpha As String

    ' Temporary variable length character string.
    <VBFixedString(20)> Public lastname2 As String

    ' Temporary variable length character string.
    <VBFixedString(20)> Public firstname2 As String

    ' Temporary variable length Integer field.
    Public leap As Integer

    ' Temporary Boolean field for page up and down and generalization of print functions.
    Public pagetop As Boolean

    ' Temporary variable length character string.
    Public date1 As String

    ' Temporary variable length character string.
    Public day1 As String

    ' Temporary variable length character string.
    Public month1 As String

    ' Temporary Integer field.
    Public months1 As Integer

    ' Master variable length character string.
    Public vstr5 As String

    ' Program version label in the about section.
    Public version As String

    Public AssemblyInfo As String

    ' Title bar variable length character field.
    Public titlebar As String

    ' Toolbar variable length character field.
    Public toolbar As String

    ' Temporary Boolean variable.
    Public temp1 As Boolean

    ' Temporary variable length character string.
    Public tempstring As String

    ' Date variable.
    Public datevar As Date

    Public change1 As Boolean

    ' Start time temporary variable.
    Public starttime As DateTime

    ' Stop time temporary variable.
    Public stoptime As DateTime

    ' Temporary Long field.
    Public timelapsed As Integer

    ' Temporary Long field.
    Public tempLong As Integer

    Public groupnarray() As String

    Public contactsearch() As String

    Public Rec As String

    Public contactall() As String

    Public kills As Boolean

    Public tnamealso As Integer

    Public true_name2 As String

    Public lastname As String

    Public firstname As String

    Public selection As String

    Public totalspeeddial As Integer

    Public speeddialarray() As String

    Public speeddialarrayblank() As String

    Public mainpassword As String

    Public passpref As Boolean

    Public pwindow As Boolean

    Public vloc As Long

    Public start As Boolean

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
    Public to1 As String
    Public to2 As String
    Public to3 As String
    Public number As String
    Public address As String
    Public citystate As String
    Public zip As String
    Public additional As String
    Public email As String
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
End Module
