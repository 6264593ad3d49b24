Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: a fresh copy of the shipped data tree behind the setting,
''' the main window shown, message boxes answered, and what the player stand-in plays captured.
''' </summary>
Friend Module Ui
    Friend ReadOnly Property MainWindow As MIRENIX.Frm_main
        Get
            Return MIRENIX.My.MyProject.Forms.Frm_main
        End Get
    End Property

    ''' <summary>Copies the shipped tree to a new temporary folder and points the setting at it.</summary>
    Friend Function NewData() As String
        Dim data As String = Path.Combine(Path.GetTempPath(), "mirenix-" & Guid.NewGuid().ToString("N"), "GARVIRO_NET")
        My.Computer.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GARVIRO_NET"), data)
        MIRENIX.My.MySettings.Default("DataFolder") = data
        If Not MainWindow.Visible Then MainWindow.Show()
        Played(Sub() MainWindow.CloseAllChildForm())
        Application.DoEvents()
        Return data
    End Function

    Friend Function Child(Of T As Form)() As T
        Return MainWindow.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Friend Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the message loop until done is true or the seconds have passed.</summary>
    Friend Sub PumpUntil(ByVal done As Func(Of Boolean), ByVal seconds As Integer)
        Dim until As Date = Now.AddSeconds(seconds)
        While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Friend Function ReadData(ByVal data As String, ByVal file As String) As String
        Return IO.File.ReadAllText(Path.Combine(data, file))
    End Function

    ''' <summary>
    ''' Runs act while a timer answers each message box with result; returns the title and text of
    ''' the boxes seen, one line each.
    ''' </summary>
    Friend Function Answer(ByVal result As DialogResult, ByVal act As Action) As String
        Dim seen As String = ""
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           seen &= f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) & vbLf
                                           f.DialogResult = result
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Runs act and returns what it wrote to standard output (the player stand-in's lines).</summary>
    Friend Function Played(ByVal act As Action) As String
        Dim before As TextWriter = Console.Out
        Dim out As New StringWriter()
        Console.SetOut(out)
        Try
            act()
        Finally
            Console.SetOut(before)
        End Try
        Return out.ToString().Replace(vbCr, "")
    End Function
End Module

''' <summary>
''' Runs the program's own start in this process, for jobs that end the process with End: the
''' setting is pointed at args(0), a timer answers every message box with Yes and prints its title,
''' and with args(1) "exit" it clicks the exit item of the main window.
''' </summary>
Friend Module Driver
    Sub Main(ByVal args() As String)
        MIRENIX.My.MySettings.Default("DataFolder") = args(0)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           Console.WriteLine("message: " & f.Text)
                                           f.DialogResult = DialogResult.Yes
                                       ElseIf TypeOf f Is MIRENIX.Frm_main AndAlso args.Length > 1 AndAlso f.Visible Then
                                           Console.WriteLine("main window open")
                                           args = {args(0)}
                                           f.BeginInvoke(New Action(AddressOf CType(f, MIRENIX.Frm_main).tsm_exit.PerformClick))
                                       End If
                                   Next
                               End Sub
        timer.Start()
        GetType(MIRENIX.Frm_main).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Console.WriteLine("program returned")
    End Sub

    ''' <summary>Starts this assembly as the driver under Mono and returns what it printed.</summary>
    Friend Function Run(ByVal ParamArray args() As String) As String
        Dim start As New ProcessStartInfo("mono", """" & GetType(Driver).Assembly.Location & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using p As Process = Process.Start(start)
            p.BeginErrorReadLine()
            Dim output As String = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000), "the program did not end")
            Return output
        End Using
    End Function
End Module
