' Build step: writes the page's static markup as a Win32 resource file (.res) that the compiler
' embeds in App.dll, where ReadStringResource finds it (name ID 101).
' Usage: StringResource <markup file> <.res file> <offset of the markup in the resource>
Imports System.IO

Module StringResource

    Private Const ResourceType As Integer = &HEBB
    Private Const ResourceName As Integer = 101

    Sub Main(args As String())
        Dim markup As Byte() = File.ReadAllBytes(args(0))
        Dim offset As Integer = Integer.Parse(args(2))
        Dim data(offset + markup.Length - 1) As Byte
        For i As Integer = 0 To offset - 1
            data(i) = AscW(" "c)
        Next
        Array.Copy(markup, 0, data, offset, markup.Length)
        Using output As New BinaryWriter(File.Create(args(1)))
            WriteEntry(output, 0, 0, New Byte() {})
            WriteEntry(output, ResourceType, ResourceName, data)
        End Using
    End Sub

    Private Sub WriteEntry(output As BinaryWriter, type As Integer, name As Integer, data As Byte())
        output.Write(data.Length)
        output.Write(32)
        output.Write(&HFFFFUS)
        output.Write(CUShort(type))
        output.Write(&HFFFFUS)
        output.Write(CUShort(name))
        output.Write(0)
        output.Write(If(data.Length = 0, 0US, &H30US))
        output.Write(0US)
        output.Write(0)
        output.Write(0)
        output.Write(data)
        output.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
    End Sub

End Module
