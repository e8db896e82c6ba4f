''' <summary>
''' Defines the mathematics subject's code, Japanese and English names and serial master string as
''' public module variables, which any code can reassign.
''' </summary>
Module mdlSubject_E
    '////////////////////////////////////////////////////////////////////////////////
    '// 定数エイリアス(M:数学)
    '////////////////////////////////////////////////////////////////////////////////
    Public MY_SUBJECT_CODE As String = "M"
    Public MY_SUBJECT_JPN As String = "数学"
    Public MY_SUBJECT_ENG As String = "Mathematics"
    Public MY_SERIAL_MASTER As String = "0000-0000-0000-0000"
End Module
