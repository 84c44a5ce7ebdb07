' Stand-in for cmd.exe, the Windows command shell, which these machines lack. "cmd /c <file>" carries
' out the lines of a batch file, in order, for the commands that XBrowser's update script uses; a path
' names an existing file without regard to case, as on Windows. ">nul" and "2>&1" only silence.
Friend Module Cmd
    Private script As String
    Private errorLevel As Integer

    Function Main(args As String()) As Integer
        If args.Length <> 2 OrElse Not args(0).Equals("/c", StringComparison.OrdinalIgnoreCase) Then
            Console.Error.WriteLine("cmd: not supported: " & String.Join(" ", args))
            Return 1
        End If
        script = Resolve(Path.GetFullPath(args(1).Trim(""""c)))
        Dim lines As String() = File.ReadAllLines(script).Select(Function(l) Regex.Replace(l, "\s*(2>&1|>\s*nul)", "", RegexOptions.IgnoreCase).Trim()).ToArray()
        Dim i As Integer = 0
        Do While i < lines.Length
            Dim line As String = lines(i)
            i += 1
            Dim block As Match = Regex.Match(line, "^if not errorlevel (\d+) \($", RegexOptions.IgnoreCase)
            If block.Success Then
                ' The block runs while errorlevel is below the number; else carry on after its ")".
                If errorLevel >= CInt(block.Groups(1).Value) Then
                    Do While i < lines.Length AndAlso lines(i) <> ")"
                        i += 1
                    Loop
                End If
            ElseIf line.StartsWith("goto ", StringComparison.OrdinalIgnoreCase) Then
                i = Array.FindIndex(lines, Function(l) l.Equals(":" & line.Substring(5).Trim(), StringComparison.OrdinalIgnoreCase)) + 1
                If i = 0 Then
                    Console.Error.WriteLine("cmd: no label: " & line)
                    Return 1
                End If
            ElseIf line.Equals("exit", StringComparison.OrdinalIgnoreCase) Then
                Exit Do
            Else
                ' As cmd does, a command that fails says so and the script goes on.
                Try
                    Run(line)
                Catch ex As Exception
                    Console.Error.WriteLine("cmd: " & ex.Message)
                End Try
            End If
        Loop
        Return errorLevel
    End Function

    Private Sub Run(line As String)
        Dim command As Match
        If line = "" OrElse line = ")" OrElse line.StartsWith(":") OrElse line.Equals("@echo off", StringComparison.OrdinalIgnoreCase) Then
        ElseIf Matches(line, "^tasklist \| find /i ""(.*)""$", command) Then
            ' As find's exit code: 0 when a running process other than this one is named so, else 1.
            Dim own As Integer = Process.GetCurrentProcess().Id
            errorLevel = If(Process.GetProcesses().Any(Function(p) p.Id <> own AndAlso
                                                          ListedName(p).IndexOf(command.Groups(1).Value, StringComparison.OrdinalIgnoreCase) >= 0), 0, 1)
        ElseIf Matches(line, "^timeout /t (\d+)$", command) Then
            Threading.Thread.Sleep(CInt(command.Groups(1).Value) * 1000)
        ElseIf Matches(line, "^if exist ""(.*?)"" (.*)$", command) Then
            If File.Exists(Resolve(command.Groups(1).Value)) Then Run(command.Groups(2).Value)
        ElseIf Matches(line, "^del (/f )?""(.*)""$", command) Then
            File.Delete(Resolve(command.Groups(2).Value.Replace("%~f0", script)))
        ElseIf Matches(line, "^move ""(.*?)"" ""(.*)""$", command) Then
            File.Move(Resolve(command.Groups(1).Value), Resolve(command.Groups(2).Value))
        ElseIf Matches(line, "^start ""[^""]*"" ""(.*)""$", command) Then
            Process.Start(New ProcessStartInfo(Resolve(command.Groups(1).Value)) With {.UseShellExecute = False})
        Else
            Console.Error.WriteLine("cmd: not supported: " & line)
        End If
    End Sub

    Private Function Matches(line As String, pattern As String, ByRef command As Match) As Boolean
        command = Regex.Match(line, pattern, RegexOptions.IgnoreCase)
        Return command.Success
    End Function

    ''' <summary>The process's image name as tasklist lists it: for a program that Mono runs, its .exe, which
    ''' ProcessName does not give; "" for a process that has ended meanwhile.</summary>
    Private Function ListedName(p As Process) As String
        Try
            Dim program As String = File.ReadAllText($"/proc/{p.Id}/cmdline").Split(ChrW(0)).FirstOrDefault(Function(a) a.EndsWith(".exe", StringComparison.OrdinalIgnoreCase))
            Return If(program Is Nothing, p.ProcessName & ".exe", Path.GetFileName(program))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>The existing file whose name equals the given one without regard to case, else the path as given.</summary>
    Private Function Resolve(file As String) As String
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(file))
        If IO.File.Exists(file) OrElse Not Directory.Exists(folder) Then Return file
        Return If(Directory.GetFiles(folder).FirstOrDefault(Function(f) Path.GetFileName(f).Equals(Path.GetFileName(file), StringComparison.OrdinalIgnoreCase)), file)
    End Function
End Module
