''' <summary>
''' Holds writable public strings for a subject code, its Japanese and English names, and a serial.
''' </summary>
Module mdlSubject_E
    Public MY_SUBJECT_CODE As String = "Z"
    Public MY_SUBJECT_JPN As String = "総合"
    Public MY_SUBJECT_ENG As String = "General"

    Public MY_SERIAL_MASTER As String = "0000-0000-0000-0000"

End Module
