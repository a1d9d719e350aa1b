' Helpers that drive a shown Form1 as a person would, with the stand-ins of stubs/ in place as
' stubs/start sets them up.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Kiosk

    Private prepared As Boolean

    Public ReadOnly StandIns As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "WindowsStandIns")

    ''' <summary>As stubs/start: stubs/path first on PATH, this folder as the drive that holds
    ''' Windows\, the registry keys that every Windows has, and the two Zalsarix programs'
    ''' installation folders under the current folder.</summary>
    Private Sub Prepare()
        If prepared Then Return
        prepared = True
        Dim stubs As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(stubs, "stubs", "path"))
            stubs = Path.GetDirectoryName(stubs.TrimEnd("/"c))
        Loop
        stubs = Path.Combine(stubs, "stubs")
        Environment.SetEnvironmentVariable("PATH", Path.Combine(stubs, "path") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("SystemDrive", AppDomain.CurrentDomain.BaseDirectory)
        Environment.SetEnvironmentVariable("MONO_IOMAP", "all")
        Directory.CreateDirectory("C:/Program Files/ChromeKiosk")
        Directory.CreateDirectory("C:/Program Files/Zalsarix Desktop Lock")
        Process.Start("regedit", "/S " & Path.Combine(stubs, "WindowsDefaults.reg")).WaitForExit()
        ReloadRegistry()
    End Sub

    Public Function ShowForm1() As Form1
        Prepare()
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function LoggedInForm1() As Form1
        Dim form As Form1 = ShowForm1()
        Click(form, "Button31")
        Assert.True(Find(Of TabControl)(form, "TabControl1").Visible)
        Return form
    End Function

    Public Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Brings the tab that holds the control to the front, as a person does before using it.</summary>
    Public Function Reveal(Of T As Control)(ByVal control As T) As T
        Dim page As Control = control.Parent
        Do Until page Is Nothing OrElse TypeOf page Is TabPage
            page = page.Parent
        Loop
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        Return control
    End Function

    Public Sub Type(ByVal form As Form, ByVal textBoxName As String, ByVal text As String)
        Reveal(Find(Of TextBox)(form, textBoxName)).Text = text
    End Sub

    ''' <summary>Clicks a button on its tab, answers the message boxes it shows in turn (OK once the
    ''' answers run out) and returns their texts.</summary>
    Public Function Click(ByVal form As Form, ByVal buttonName As String, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim button As Button = Reveal(Find(Of Button)(form, buttonName))
        Dim shown As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim queue As New Queue(Of DialogResult)(answers)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f IsNot form AndAlso Not answered.Contains(f)).ToList()
                        answered.Add(box)
                        shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.DialogResult = If(queue.Count > 0, queue.Dequeue(), DialogResult.OK)
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return shown
    End Function

    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(20)
        Do Until condition() OrElse Date.Now > until
            Threading.Thread.Sleep(100)
            Application.DoEvents()
        Loop
        Return condition()
    End Function

    ''' <summary>Mono keeps each registry key it has opened in memory: this writes them out and
    ''' forgets them, so that what another process (the regedit stand-in) wrote is read.</summary>
    Public Sub ReloadRegistry()
        Dim handler As Type = GetType(Registry).Assembly.GetType("Microsoft.Win32.KeyHandler")
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        SyncLock handler
            Dim byDir = CType(handler.GetField("dir_to_handler", flags).GetValue(Nothing), Hashtable)
            For Each key As Object In byDir.Values
                handler.GetMethod("Flush").Invoke(key, Nothing)
            Next
            byDir.Clear()
            CType(handler.GetField("key_to_handler", flags).GetValue(Nothing), Hashtable).Clear()
        End SyncLock
    End Sub

    ''' <summary>A value as "HKEY_CURRENT_USER\key\name", read from what is stored now.</summary>
    Public Function RegistryValue(ByVal fullName As String) As Object
        Dim separator As Integer = fullName.LastIndexOf("\"c)
        Return Registry.GetValue(fullName.Substring(0, separator), fullName.Substring(separator + 1), Nothing)
    End Function

    Public Function ProgramsLog() As String
        Dim log As String = Path.Combine(StandIns, "programs.log")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    ''' <summary>The members of a group in the stand-in's local account store.</summary>
    Public Function Members(ByVal group As String) As String()
        Dim line As String = File.ReadAllLines(Path.Combine(StandIns, "accounts.txt")).Single(Function(l) l.StartsWith(group & vbTab))
        Return line.Split(vbTab(0))(5).Split(","c)
    End Function
End Module
