''' <summary>
''' Declares shared public fields, all Strings except the Integer ecode and the Booleans savename
''' and savename1. As module members they are visible program-wide and keep their values until
''' reassigned, so forms can pass data through them.
''' </summary>
Module Module11
    ' Error check variable integer field.
    Public ecode As Integer

    ' Title bar caption variable length character field.
    Public vcaption As String

    ' Categories list variable length character field.
    Public categorieslist As String

    ''' <summary>
    ''' Each String here is Nothing, not an empty string, until assigned, so calling a method such
    ''' as Trim on it first would throw.
    ''' </summary>
    Public lastname1 As String

    Public firstname1 As String

    Public middlename As String

    Public salutation As String

    Public company As String

    Public posistiontitle As String

    Public nameprefix As String

    Public nicknames As String

    Public homeaddressst As String

    Public homeaddressct As String

    Public homeaddressstt As String

    Public homeaddresszp As String

    Public businessaddressst As String

    Public businessaddressct As String

    Public businessaddressstt As String

    Public businessaddresszp As String

    Public phone1 As String

    Public phone2 As String

    Public phone3 As String

    Public phone4 As String

    Public phone5 As String

    Public phone5type As String

    Public memorable As String

    Public fax As String

    Public pager As String

    Public webpage As String

    Public assistantphone As String

    Public spousephone As String

    Public group1 As String

    Public group2 As String

    Public group3 As String

    Public group4 As String

    Public group5 As String

    Public wish As String

    Public anniversary As String

    Public category As String

    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Public savename As Boolean

    Public savename1 As Boolean

End Module
