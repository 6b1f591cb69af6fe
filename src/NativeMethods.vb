''' <summary>
''' Declares ANSI kernel32 calls that list logical drive root strings and report each drive's type.
''' </summary>
Friend Class NativeMethods
    ''' <summary>
    ''' Returns characters copied, or the required buffer size if nBufferLength is too small.
    ''' </summary>
    Friend Declare Function GetLogicalDriveStrings Lib "kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer
    Friend Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal sDrive As String) As Integer
End Class
