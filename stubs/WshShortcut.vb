' Stand-in for the Windows Script Host shortcut objects (IWshRuntimeLibrary.WshShell / IWshShortcut): no COM, it reads and writes .lnk files itself (MS-SHLLINK format).

Imports System.IO
Imports System.Text

Namespace Global.IWshRuntimeLibrary
    Public Class WshShell
        ''' <summary>Returns the shortcut at the given .lnk path, with its target read from the file when it exists.</summary>
        Public Function CreateShortcut(path As String) As IWshShortcut
            Dim shortCut As New IWshShortcut(path)
            If File.Exists(path) Then shortCut.Load()
            Return shortCut
        End Function
    End Class
    Public Class IWshShortcut
        Private Const HasLinkTargetIDList As Integer = &H1, HasLinkInfo As Integer = &H2, HasWorkingDir As Integer = &H10, IsUnicode As Integer = &H80
        Public ReadOnly Property FullName As String
        Public Property TargetPath As String = ""
        Public Property WorkingDirectory As String = ""
        Public Sub New(fullName As String)
            Me.FullName = fullName
        End Sub
        ''' <summary>Writes the .lnk file: header, LinkInfo with the local base path, then the working directory.</summary>
        Public Sub Save()
            Dim flags As Integer = IsUnicode
            If TargetPath <> "" Then flags = flags Or HasLinkInfo
            If WorkingDirectory <> "" Then flags = flags Or HasWorkingDir
            Using w As New BinaryWriter(File.Create(FullName))
                ' ShellLinkHeader (76 bytes): size, CLSID, flags, attributes/times/size/icon all 0, ShowCommand 1, no hot key.
                w.Write(&H4C)
                w.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
                w.Write(flags)
                w.Write(New Byte(35) {})
                w.Write(1)
                w.Write(New Byte(11) {})
                If TargetPath <> "" Then
                    ' LinkInfo with a 0x24 header, a minimal VolumeID (0x11 bytes), ANSI and Unicode paths, empty suffixes.
                    Dim ansi() As Byte = Encoding.Default.GetBytes(TargetPath & vbNullChar)
                    Dim uni() As Byte = Encoding.Unicode.GetBytes(TargetPath & vbNullChar)
                    Dim baseOffset As Integer = &H24 + &H11
                    Dim suffixOffset As Integer = baseOffset + ansi.Length
                    Dim uniOffset As Integer = suffixOffset + 1
                    Dim uniSuffixOffset As Integer = uniOffset + uni.Length
                    ' Header: size, header size, flags, VolumeID/base/network/suffix offsets, Unicode base/suffix offsets;
                    ' then VolumeID: size, drive type fixed, serial 0, label offset, and the empty label.
                    For Each v As Integer In {uniSuffixOffset + 2, &H24, 1, &H24, baseOffset, 0, suffixOffset, uniOffset, uniSuffixOffset, &H11, 3, 0, &H10}
                        w.Write(v)
                    Next
                    w.Write(CByte(0))
                    w.Write(ansi)
                    w.Write(CByte(0))
                    w.Write(uni)
                    w.Write(CShort(0))
                End If
                If WorkingDirectory <> "" Then
                    w.Write(CUShort(WorkingDirectory.Length))
                    w.Write(Encoding.Unicode.GetBytes(WorkingDirectory))
                End If
                w.Write(0)
            End Using
        End Sub
        ''' <summary>Reads the target and the working directory from the .lnk file; a damaged file leaves what could not be read empty.</summary>
        Friend Sub Load()
            Dim b() As Byte = File.ReadAllBytes(FullName)
            If b.Length < 76 OrElse BitConverter.ToInt32(b, 0) <> &H4C Then Return
            Dim flags As Integer = BitConverter.ToInt32(b, 20)
            Dim unicode As Boolean = (flags And IsUnicode) <> 0
            Dim pos As Integer = 76
            Try
                If (flags And HasLinkTargetIDList) <> 0 Then pos += 2 + BitConverter.ToUInt16(b, pos)
                If (flags And HasLinkInfo) <> 0 Then
                    If (BitConverter.ToInt32(b, pos + 8) And 1) <> 0 Then
                        If BitConverter.ToInt32(b, pos + 4) >= &H24 Then
                            TargetPath = ReadZ(b, pos + BitConverter.ToInt32(b, pos + 28), True) & ReadZ(b, pos + BitConverter.ToInt32(b, pos + 32), True)
                        Else
                            TargetPath = ReadZ(b, pos + BitConverter.ToInt32(b, pos + 16), False) & ReadZ(b, pos + BitConverter.ToInt32(b, pos + 24), False)
                        End If
                    End If
                    pos += BitConverter.ToInt32(b, pos)
                End If
                ' StringData in its fixed order: name, relative path, working dir (the rest is not read).
                For Each bit As Integer In {&H4, &H8, HasWorkingDir}
                    If (flags And bit) <> 0 Then
                        Dim size As Integer = BitConverter.ToUInt16(b, pos) * If(unicode, 2, 1)
                        If bit = HasWorkingDir Then WorkingDirectory = If(unicode, Encoding.Unicode, Encoding.Default).GetString(b, pos + 2, size)
                        pos += 2 + size
                    End If
                Next
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is IndexOutOfRangeException
            End Try
        End Sub
        ' Reads a null-terminated ANSI or UTF-16 string starting at the given offset.
        Private Shared Function ReadZ(b() As Byte, start As Integer, unicode As Boolean) As String
            Dim size As Integer = If(unicode, 2, 1)
            Dim e As Integer = start
            Do While e + size <= b.Length AndAlso (b(e) <> 0 OrElse (unicode AndAlso b(e + 1) <> 0))
                e += size
            Loop
            Return If(unicode, Encoding.Unicode, Encoding.Default).GetString(b, start, e - start)
        End Function
    End Class
End Namespace
