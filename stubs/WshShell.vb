' Stand-in for the Windows Script Host shell (the COM class "WScript.Shell"), which only Windows has.
' Off Windows the build compiles it into the program, and CreateObject("WScript.Shell") makes it.
' A shortcut is saved as a minimal Shell Link (.lnk) file: the header and the strings that are set.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

<ProgId("WScript.Shell")>
Public Class WshShell

    Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
        Return New WshShortcut With {.FullName = PathLink}
    End Function

End Class

Public Class WshShortcut

    Public FullName As String
    Public TargetPath As String
    Public Arguments As String

    Public Sub Save()
        ' LinkFlags: IsUnicode, with HasRelativePath and HasArguments for the strings that follow
        Dim Flags As Integer = &H80
        If TargetPath <> Nothing Then Flags = Flags Or &H8
        If Arguments <> Nothing Then Flags = Flags Or &H20

        Using Link As New BinaryWriter(File.Create(FullName), Encoding.Unicode)
            Link.Write(&H4C)    ' HeaderSize
            Link.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
            Link.Write(Flags)
            Link.Write(New Byte(31) {})  ' FileAttributes, the three times and FileSize: none
            Link.Write(0)   ' IconIndex
            Link.Write(1)   ' ShowCommand: normal window
            Link.Write(New Byte(11) {})  ' HotKey and the reserved fields
            For Each Text As String In {TargetPath, Arguments}
                If Text <> Nothing Then
                    Link.Write(CShort(Text.Length))
                    Link.Write(Encoding.Unicode.GetBytes(Text))
                End If
            Next
        End Using
    End Sub

End Class
