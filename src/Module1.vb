' Holds interrupt bit-flag constants and a Status value shared program-wide through the module.
Imports System

Module Module1
    ''' <summary>
    ''' Each interrupt flag is a separate bit, so flags can be combined with Or.
    ''' </summary>
    Public Const EVENT_INTERRUPT As Short = &H1
    Public Const STOP_INTERRUPT As Short = &H4
    Public Const ERROR_INTERRUPT As Short = &H8
    Public Const ENABLE_SRQ_INTERRUPT As Short = &H1
    Public Const DISABLE_SRQ_INTERRUPT As Short = &H0

    '********** System Resource Variable 
    Public Status As Short
End Module
