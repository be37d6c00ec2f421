' Stand-in for Windows' cmd.exe, which Linux does not have. Data Hiding types its command lines
' into a hidden cmd.exe; this console program reads them from standard input until "exit" and
' does the work of attrib, cacls and explorer on the real files, printing what those print.
' %name% takes the environment variable, > and >> redirect standard output into a file, a
' backslash in a path is a folder separator, and quotes around a path are removed.
' attrib keeps read-only as the write permission, and hidden and system in the extended
' attribute user.DOSATTRIB, as Samba does. cacls sets the permission bits: "everyone" is every
' class, the user running the program is the owner. explorer opens no window: it prints the path.
Module Cmd
    Const Hidden As Integer = 2, System As Integer = 4

    Sub Main()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing AndAlso line.Trim().ToLowerInvariant() <> "exit"
            Run(Regex.Replace(line, "%(\w+)%", Function(m) If(Environment.GetEnvironmentVariable(m.Groups(1).Value), m.Value)))
            line = Console.ReadLine()
        Loop
    End Sub

    ' Runs one command, sending its output to the console or to the file that > or >> names.
    Sub Run(ByVal line As String)
        Dim target As String = Nothing, append As Boolean = False
        Dim redirect As Integer = OutsideQuotes(line, ">"c)
        If redirect >= 0 Then
            append = line.Substring(redirect).StartsWith(">>")
            target = PathOf(line.Substring(redirect + If(append, 2, 1)).Trim())
            line = line.Substring(0, redirect)
        End If
        Dim args As String() = Regex.Matches(line, """[^""]*""|\S+").Cast(Of Match).Select(Function(m) m.Value).ToArray()
        Dim output As New MemoryStream()
        Try
            If args.Length > 0 Then Execute(args, output)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
        If target Is Nothing Then
            output.WriteTo(Console.OpenStandardOutput())
        Else
            Using file As New FileStream(target, If(append, FileMode.Append, FileMode.Create))
                output.WriteTo(file)
            End Using
        End If
    End Sub

    Sub Execute(ByVal args As String(), ByVal output As Stream)
        Select Case args(0).ToLowerInvariant()
            Case "attrib"
                Attrib(args, output)
            Case "cacls"
                Cacls(args, output)
            Case "explorer"
                Print(output, Unquote(args(1)))
            Case Else
                Console.Error.WriteLine("'" & args(0) & "' is not recognized as an internal or external command," & vbCrLf & "operable program or batch file.")
        End Select
    End Sub

    ' attrib "path" +h +r +s, or -h -r -s.
    Sub Attrib(ByVal args As String(), ByVal output As Stream)
        Dim path As String = PathOf(args(1))
        If Not File.Exists(path) AndAlso Not Directory.Exists(path) Then
            Print(output, "File not found - " & Unquote(args(1)))
            Return
        End If
        Dim item As UnixFileSystemInfo = UnixFileSystemInfo.GetFileSystemEntry(path)
        Dim dos As Integer = 0, value(15) As Byte
        Dim length As Long = Syscall.getxattr(path, "user.DOSATTRIB", value, 16UL)
        If length > 0 Then dos = Convert.ToInt32(Encoding.ASCII.GetString(value, 0, length).TrimEnd(Chr(0)), 16)
        For Each flag As String In args.Skip(2)
            Dim adding As Boolean = flag.StartsWith("+")
            Select Case flag.Substring(1).ToLowerInvariant()
                Case "r"
                    Dim anyWrite As FileAccessPermissions = FileAccessPermissions.UserWrite Or FileAccessPermissions.GroupWrite Or FileAccessPermissions.OtherWrite
                    item.FileAccessPermissions = If(adding, item.FileAccessPermissions And Not anyWrite, item.FileAccessPermissions Or FileAccessPermissions.UserWrite)
                Case "h"
                    dos = If(adding, dos Or Hidden, dos And Not Hidden)
                Case "s"
                    dos = If(adding, dos Or System, dos And Not System)
            End Select
        Next
        Syscall.setxattr(path, "user.DOSATTRIB", Encoding.ASCII.GetBytes("0x" & Hex(dos)))
    End Sub

    ' cacls "path" /e /p user:F or user:N.
    Sub Cacls(ByVal args As String(), ByVal output As Stream)
        Dim path As String = PathOf(args(1))
        Dim grant As String = args(Array.FindIndex(args, Function(a) a.ToLowerInvariant() = "/p") + 1)
        Dim user As String = grant.Substring(0, grant.LastIndexOf(":"c))
        Dim item As UnixFileSystemInfo = UnixFileSystemInfo.GetFileSystemEntry(path)
        Dim bits As FileAccessPermissions
        If user.ToLowerInvariant() = "everyone" Then
            bits = FileAccessPermissions.UserRead Or FileAccessPermissions.UserWrite Or FileAccessPermissions.GroupRead Or FileAccessPermissions.GroupWrite Or FileAccessPermissions.OtherRead Or FileAccessPermissions.OtherWrite
            If item.IsDirectory Then bits = bits Or FileAccessPermissions.UserExecute Or FileAccessPermissions.GroupExecute Or FileAccessPermissions.OtherExecute
        ElseIf String.Equals(user, Environment.UserName, StringComparison.OrdinalIgnoreCase) Then
            bits = FileAccessPermissions.UserRead Or FileAccessPermissions.UserWrite
            If item.IsDirectory Then bits = bits Or FileAccessPermissions.UserExecute
        Else
            Print(output, "No mapping between account names and security IDs was done.")
            Return
        End If
        item.FileAccessPermissions = If(grant.EndsWith(":F", StringComparison.OrdinalIgnoreCase), item.FileAccessPermissions Or bits, item.FileAccessPermissions And Not bits)
        Print(output, If(item.IsDirectory, "processed dir: ", "processed file: ") & Unquote(args(1)))
    End Sub

    Function OutsideQuotes(ByVal line As String, ByVal c As Char) As Integer
        Dim quoted As Boolean = False
        For i As Integer = 0 To line.Length - 1
            If line(i) = """"c Then quoted = Not quoted
            If line(i) = c AndAlso Not quoted Then Return i
        Next
        Return -1
    End Function

    Function Unquote(ByVal token As String) As String
        Return token.Trim(""""c)
    End Function

    Function PathOf(ByVal token As String) As String
        Return Unquote(token).Replace("\", "/")
    End Function

    Sub Print(ByVal output As Stream, ByVal text As String)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(text & vbCrLf)
        output.Write(bytes, 0, bytes.Length)
    End Sub
End Module
