Imports Microsoft.Win32  'Windows Registry namespace

''' <summary>
''' Starts as unregistered until something sets it to True.
''' </summary>
Module RegistrationGlobals
    Public IS_PROGRAM_REGISTERED As Boolean = False

End Module
