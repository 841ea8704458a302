' Usage: mono stubs/radio/bin/Debug/net48/Radio.exe MEMORY-FILE [PORT-LINK, default /dev/ttyUSB0]
' Stands in for the handheld radio at the end of the serial cable: a pseudo-terminal whose slave
' end is linked to PORT-LINK, answering the program's read frames (82 = "R", page, address, count)
' and write frames (87 = "W", page, address, count, data) from its 1024-byte memory, kept in
' MEMORY-FILE (a factory-fresh radio when it doesn't exist yet). One line printed per frame answered.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Mono.Unix
Imports Mono.Unix.Native

Module Radio
    Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
    Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal n As IntPtr) As IntPtr
    Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal n As IntPtr) As IntPtr
    Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, ByVal t As Byte()) As Integer
    Declare Sub cfmakeraw Lib "libc" (ByVal t As Byte())
    Declare Function tcsetattr Lib "libc" (ByVal fd As Integer, ByVal action As Integer, ByVal t As Byte()) As Integer
    Declare Function tcflush Lib "libc" (ByVal fd As Integer, ByVal queue As Integer) As Integer
    Declare Function close Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function symlink Lib "libc" (ByVal target As String, ByVal link As String) As Integer
    Declare Function unlink Lib "libc" (ByVal path As String) As Integer

    Const O_RDWR = 2, O_NOCTTY = &H100

    Dim memFile As String
    Dim mem(1023) As Byte
    Dim master As Integer
    Dim slaveName As String

    Sub Main(ByVal args As String())
        memFile = args(0)
        Dim link = If(args.Length > 1, args(1), "/dev/ttyUSB0")
        If File.Exists(memFile) Then
            mem = File.ReadAllBytes(memFile)
        Else
            ' A radio fresh from the factory: no channels and no PTT ID digits (FF), no serial number
            ' (0), the options as Type_Option_Reset sets them, a 12.8 MHz crystal, 45 MHz IF, 2.5 V.
            For i = 0 To 1023 : mem(i) = &HFF : Next
            Array.Copy(New Byte() {0, 0, 5, 1, 1, 2, 1, 1, 0, 4}, 0, mem, 928, 10)
            Array.Copy(New Byte() {&H1B, 5, 3, 3, 3, &H41, 0, &H11, &H22, 4, 7, 7, 0}, 0, mem, 960, 13)
            Array.Clear(mem, &H3B0, 16)
            Array.Copy(New Byte() {0, &H13, &H88, 0, 4, &H50, 0, 0, 0, 0, &H80, &H80}, 0, mem, 992, 12)
        End If

        master = posix_openpt(O_RDWR Or O_NOCTTY)
        grantpt(master) : unlockpt(master)
        slaveName = Marshal.PtrToStringAnsi(ptsname(master))
        ' Raw line: binary frames pass unchanged.
        Dim slave = open(slaveName, O_RDWR Or O_NOCTTY)
        Dim t(63) As Byte
        tcgetattr(slave, t) : cfmakeraw(t) : tcsetattr(slave, 0, t)
        close(slave)
        unlink(link)
        If symlink(slaveName, link) <> 0 Then Throw New IOException("cannot link " & link)
        Console.WriteLine("radio on " & link & " (" & slaveName & "), memory " & memFile)

        Dim reader As New Thread(AddressOf Answer) With {.IsBackground = True}
        reader.Start()
        UnixSignal.WaitAny({New UnixSignal(Signum.SIGINT), New UnixSignal(Signum.SIGTERM)})
        unlink(link)
        Environment.Exit(0)
    End Sub

    ' Reads frames from the line and answers each one from the memory.
    Sub Answer()
        Dim buf As New List(Of Byte)
        Dim chunk(1023) As Byte
        Do
            Dim n = CInt(read(master, chunk, New IntPtr(chunk.Length)))
            If n <= 0 Then
                ' Nobody has the port open: like a closed serial port, it keeps nothing sent to it.
                Dim slave = open(slaveName, O_RDWR Or O_NOCTTY)
                tcflush(slave, 0) : close(slave)
                Thread.Sleep(20) : Continue Do
            End If
            buf.AddRange(chunk.Take(n))
            Do While buf.Count >= 4
                Dim offset = buf(1) * 256 + buf(2), count = CInt(buf(3))
                If buf(0) = 82 Then
                    Dim answer = buf.Take(4).Concat(mem.Skip(offset).Take(count)).ToArray()
                    write(master, answer, New IntPtr(answer.Length))
                    Console.WriteLine("read  page {0} address {1} count {2}", buf(1), buf(2), count)
                    buf.RemoveRange(0, 4)
                ElseIf buf(0) = 87 Then
                    If buf.Count < 4 + count Then Exit Do
                    buf.CopyTo(4, mem, offset, count)
                    File.WriteAllBytes(memFile, mem)
                    write(master, buf.Take(4).ToArray(), New IntPtr(4))
                    Console.WriteLine("write page {0} address {1} count {2}", buf(1), buf(2), count)
                    buf.RemoveRange(0, 4 + count)
                Else
                    buf.RemoveAt(0)
                End If
            Loop
        Loop
    End Sub
End Module
