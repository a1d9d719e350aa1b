' Stand-in for the Windows programs that DrariLix starts. "regedit /S file" imports a .reg file
' into the registry (Mono's own registry here); Shutdown and osk power nothing off and show no
' keyboard: they write the command line they got to standard output and append it to
' programs.log in the WindowsStandIns folder of the user's application data folder.
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Text.RegularExpressions
Imports Microsoft.Win32

Module Program

    Function Main(ByVal args() As String) As Integer
        If args(0) = "regedit" Then Return Regedit(args.Skip(1).ToArray())
        Dim commandLine As String = String.Join(" ", args)
        Console.WriteLine(commandLine)
        Dim log As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "WindowsStandIns", "programs.log")
        Directory.CreateDirectory(Path.GetDirectoryName(log))
        File.AppendAllText(log, commandLine & Environment.NewLine)
        Return 0
    End Function

    Function Regedit(ByVal args() As String) As Integer
        Dim files = args.Where(Function(a) Not a.Equals("/S", StringComparison.OrdinalIgnoreCase)).ToArray()
        If files.Length <> 1 OrElse files.Length = args.Length Then
            Console.Error.WriteLine("regedit stand-in: only a silent import, regedit /S file.reg, is stood in for.")
            Return 1
        End If
        Dim regFile As String = Locate(files(0))
        If regFile Is Nothing Then
            Console.Error.WriteLine("regedit stand-in: cannot find " & files(0))
            Return 1
        End If
        Import(regFile)
        Return 0
    End Function

    ' A path that starts with a backslash is rooted at the drive, the folder that SystemDrive
    ' names. Mono drops single backslashes from a command line, so "\Windows\X.reg" may arrive as
    ' "WindowsX.reg": then the file under the drive whose path without separators matches is
    ' taken, without regard to case, as on Windows.
    Function Locate(ByVal name As String) As String
        Dim root As String = If(Environment.GetEnvironmentVariable("SystemDrive"), Directory.GetCurrentDirectory())
        Dim direct As String = If(name.StartsWith("\"), root & name, name).Replace("\"c, Path.DirectorySeparatorChar)
        If File.Exists(direct) Then Return direct
        Dim flat As String = name.Replace("\", "").Replace("/", "")
        Return Directory.EnumerateFiles(root, "*", SearchOption.AllDirectories).FirstOrDefault(
            Function(f) f.Substring(root.Length).Replace("\", "").Replace("/", "").Equals(flat, StringComparison.OrdinalIgnoreCase))
    End Function

    ' Regedit format 5.00: [key] creates a key, [-key] deletes it with its subkeys, and under a
    ' key "name"=dword:hex, "name"="text" and "name"=- set or remove a value.
    Sub Import(ByVal regFile As String)
        Dim key As RegistryKey = Nothing
        For Each line As String In File.ReadAllLines(regFile).Select(Function(l) l.Trim())
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                If key IsNot Nothing Then key.Close()
                key = Nothing
                Dim keyPath As String = line.Substring(1, line.Length - 2)
                If keyPath.StartsWith("-") Then
                    Dim parts() As String = keyPath.Substring(1).Split(New Char() {"\"c}, 2)
                    RootKey(parts(0)).DeleteSubKeyTree(parts(1), False)
                Else
                    Dim parts() As String = keyPath.Split(New Char() {"\"c}, 2)
                    key = RootKey(parts(0)).CreateSubKey(parts(1))
                End If
            ElseIf key IsNot Nothing AndAlso line.StartsWith("""") Then
                Dim m As Match = Regex.Match(line, "^""((?:[^""\\]|\\.)*)""=(.*)$")
                Dim name As String = Unescape(m.Groups(1).Value)
                Dim value As String = m.Groups(2).Value
                If value = "-" Then
                    key.DeleteValue(name, False)
                ElseIf value.StartsWith("dword:", StringComparison.OrdinalIgnoreCase) Then
                    key.SetValue(name, Integer.Parse(value.Substring(6), NumberStyles.HexNumber), RegistryValueKind.DWord)
                Else
                    key.SetValue(name, Unescape(value.Substring(1, value.Length - 2)))
                End If
            End If
        Next
        If key IsNot Nothing Then key.Close()
    End Sub

    Function RootKey(ByVal name As String) As RegistryKey
        Select Case name.ToUpperInvariant()
            Case "HKEY_CURRENT_USER"
                Return Registry.CurrentUser
            Case "HKEY_LOCAL_MACHINE"
                Return Registry.LocalMachine
        End Select
        Throw New ArgumentException("regedit stand-in: unknown root key " & name)
    End Function

    Function Unescape(ByVal text As String) As String
        Return Regex.Replace(text, "\\(.)", "$1")
    End Function
End Module
