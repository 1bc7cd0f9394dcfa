' Stand-in for Memory.dll (namespace Memory, class Mem), which no registry here serves and which
' needs Windows. It holds only the members the program calls and does their work on Linux: the
' process is found by name, addresses resolve through /proc/PID/maps, and bytes are written
' through /proc/PID/mem.
Namespace Memory
    Public Class Mem
        Private pid As Integer
        Private mem As FileStream

        ''' <summary>Opens the first process named name (without .exe) for writing.</summary>
        Public Function OpenProcess(name As String) As Boolean
            CloseProcess()
            Try
                pid = Process.GetProcessesByName(name)(0).Id
                mem = New FileStream("/proc/" & pid & "/mem", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                Return True
            Catch
                Return False
            End Try
        End Function

        Public Sub CloseProcess()
            If mem IsNot Nothing Then mem.Dispose()
            mem = Nothing
        End Sub

        ''' <summary>
        ''' Writes write, read as type ("float", "int", "byte" or "bytes", the last two in hex), at
        ''' code: "module+offset", each ",offset" after it following an 8-byte pointer. Returns
        ''' False, having written nothing, when no process is open or code or write doesn't parse.
        ''' </summary>
        Public Function WriteMemory(code As String, type As String, write As String, Optional file As String = "", Optional stringEncoding As Text.Encoding = Nothing) As Boolean
            If mem Is Nothing Then Return False
            Try
                Dim data As Byte()
                Select Case type
                    Case "float" : data = BitConverter.GetBytes(Single.Parse(write, Globalization.CultureInfo.InvariantCulture))
                    Case "int" : data = BitConverter.GetBytes(Integer.Parse(write))
                    Case "byte" : data = {Convert.ToByte(write, 16)}
                    Case "bytes" : data = Array.ConvertAll(write.Split(" "c), Function(b) Convert.ToByte(b, 16))
                    Case Else : Return False
                End Select
                Dim parts = code.Split(","c)
                Dim start = parts(0).Split("+"c)
                Dim address = ModuleBase(start(0)) + Convert.ToInt64(start(1), 16)
                For i = 1 To parts.Length - 1
                    address = BitConverter.ToInt64(Read(address, 8), 0) + Convert.ToInt64(parts(i), 16)
                Next
                mem.Position = address
                mem.Write(data, 0, data.Length)
                mem.Flush()
                Return True
            Catch
                Return False
            End Try
        End Function

        Private Function Read(address As Long, count As Integer) As Byte()
            Dim data(count - 1) As Byte
            mem.Position = address
            If mem.Read(data, 0, count) <> count Then Throw New IOException("unreadable address")
            Return data
        End Function

        ''' <summary>Where the module's file offset 0 lies: a mapping's start less its offset.</summary>
        Private Function ModuleBase(name As String) As Long
            For Each line In File.ReadAllLines("/proc/" & pid & "/maps")
                Dim f = line.Split(New Char() {" "c}, 6, StringSplitOptions.RemoveEmptyEntries)
                If f.Length = 6 AndAlso String.Equals(Path.GetFileName(f(5).Trim()), name, StringComparison.OrdinalIgnoreCase) Then
                    Return Convert.ToInt64(f(0).Split("-"c)(0), 16) - Convert.ToInt64(f(2), 16)
                End If
            Next
            Throw New ArgumentException(name & " is not mapped")
        End Function
    End Class
End Namespace
