Module Module5

    ' Contacts list variable length character field.
    Public contactslist As String

    ' Contact group list variable length character field.
    Public contactgroup As String

    ' Adds reccord to the database variable integer field.
    Public addrecord As Integer

    ' View reccord variable integer field.
    Public viewrecord As Integer

    ' Etidt reccord variable integer field.
    Public editrecord As Integer

    ' Delete reccord variable integer field.
    Public delrecord As Integer

    ' Delete reccord variable integer field.
    Public printrecord As Integer

    ' View reccord variable integer field.
    Public viewreccord As Integer

    ' Etidt reccord variable integer field.
    Public editreccord As Integer

    ' Delete reccord variable integer field.
    Public delreccord As Integer

    ' Record flag the which user free byte is chaanged.
    Public flag As Integer

End Module
