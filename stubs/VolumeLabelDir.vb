' Stand-in for the Windows volume label: Mono's Visual Basic run time answers "" to Dir with
' FileAttribute.Volume. A stand-in drive is a link such as /E, and its label is the name of the
' folder that the link points at. Every other call goes on to Visual Basic's own Dir.
Module VolumeLabelDir
    Private Declare Function readlink Lib "libc" (ByVal path As String, ByVal buf As Byte(), ByVal bufsiz As Integer) As Integer

    Public Function Dir(ByVal PathName As String, Optional ByVal Attributes As FileAttribute = FileAttribute.Normal) As String
        If Attributes <> FileAttribute.Volume Then Return FileSystem.Dir(PathName, Attributes)
        Dim target(4095) As Byte
        Dim length As Integer = readlink(Left(PathName, 2), target, target.Length)
        If length <= 0 Then Return ""
        Return IO.Path.GetFileName(Text.Encoding.UTF8.GetString(target, 0, length).TrimEnd("/"c))
    End Function
End Module
