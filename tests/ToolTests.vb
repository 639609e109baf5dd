''' <summary>
''' Each tool as the menu opens it, with what its window shows and what the stand-ins recorded.
''' </summary>
Public Class ToolTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so this runs before every test: it deletes
        ' the log of recorded calls and resets the login to corp, tech and secret, which the
        ' expected command lines below contain.
        UI.Begin()
    End Sub

    <Fact>
    Public Sub EveryToolRefusesAnEmptyAddressWithAMessage()
        ' Each entry maps a menu button to the names of its tool's address box and submit button.
        ' The controls are looked up by name through Find with searchAllChildren, so renaming a
        ' control breaks the lookup. The kill and copy tools are not listed.
        Dim tools As New Dictionary(Of Func(Of formtechmenu, Button), String()) From {
            {Function(m) m.btnvncfull, {"comboip", "btnvncfull"}}, {Function(m) m.btnvncview, {"comboip", "btnvncview"}},
            {Function(m) m.btnvnclocal, {"comboip", "btnvnclocal"}}, {Function(m) m.btnrdp, {"txtip", "btnok"}},
            {Function(m) m.btnpsexec, {"textippsexec", "btnpsexec"}}, {Function(m) m.btnservices, {"textipservices", "btnservices"}},
            {Function(m) m.btnpcmanager, {"textipmgmt", "btnmgmt"}}, {Function(m) m.btnipregedit, {"textipregedit", "btnipregedit"}},
            {Function(m) m.btncstring, {"textipcstring", "btncstring"}}, {Function(m) m.btnpingtools, {"textip", "btnfast"}}}
        For Each tool In tools
            UI.FromMenu(Of Form)(tool.Key,
                Sub(t)
                    Dim ok = DirectCast(t.Controls.Find(tool.Value(1), True).Single(), Button)
                    ' An empty address must raise exactly one modal window, the refusal message,
                    ' which is then closed.
                    Assert.Single(UI.Modal(Sub() UI.Submit(t.Controls.Find(tool.Value(0), True).Single(), "", ok), Sub(box) box.Close()))
                End Sub)
        Next
        ' Recorded(0) returns at once because any log length is at least zero, so this checks that
        ' nothing had been started by the time the loop ended.
        Assert.Empty(UI.Recorded(0))
    End Sub

    <Fact>
    Public Sub VncFullAndViewOnlyStartTheViewerWithTheLoginAndKeepEachAddressOnce()
        Dim full = UI.FromMenu(Of formvnfull)(Function(m) m.btnvncfull, Sub(t) UI.Submit(t.comboip, "localhost", t.btnvncfull))
        ' The same default-instance tool is opened again with an address that differs only in
        ' letter case.
        UI.FromMenu(Of formvnfull)(Function(m) m.btnvncfull, Sub(t) UI.Submit(t.comboip, "LOCALHOST", t.btnvncfull))
        Dim view = UI.FromMenu(Of formvncview)(Function(m) m.btnvncview, Sub(t) UI.Submit(t.comboip, "127.0.0.1", t.btnvncview))
        ' Recorded(3) waits for three lines. The second line is expected with localhost, although
        ' LOCALHOST was typed. The view-only launch differs only by /viewonly.
        Assert.Equal({"vncviewer.exe localhost /user tech /password secret /autoreconnect 5",
                      "vncviewer.exe localhost /user tech /password secret /autoreconnect 5",
                      "vncviewer.exe 127.0.0.1 /viewonly /user tech /password secret /autoreconnect 5"}, UI.Recorded(3))
        ' The case-only variant was not added again, and each tool keeps its own history, so the
        ' view tool holds only its own address.
        Assert.Equal({"localhost"}, full.comboip.Items.Cast(Of String)())
        Assert.Equal({"127.0.0.1"}, view.comboip.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub VncLocalUserFullControlStaysOpenAndViewOnlyCloses()
        Dim open As New List(Of Boolean)
        For Each viewOnly In {False, True}
            UI.FromMenu(Of formvnclocal)(Function(m) m.btnvnclocal,
                Sub(t)
                    t.btnview.Checked = viewOnly
                    UI.Submit(t.comboip, "127.0.0.2", t.btnvnclocal)
                    ' Visibility is read inside the handler, right after the submit and before
                    ' Modal closes any form still open.
                    open.Add(t.Visible)
                End Sub)
        Next
        ' This tool ignores the login: its user and its reconnect value of 10 are fixed, unlike
        ' the value of 5 in the other viewer launches.
        Assert.Equal({"vncviewer.exe 127.0.0.2 /user uvnc /password PASSWORD_PLACEHOLDER /autoreconnect 10",
                      "vncviewer.exe 127.0.0.2 /viewonly /user uvnc /password PASSWORD_PLACEHOLDER /autoreconnect 10"}, UI.Recorded(2))
        Assert.Equal({True, False}, open)
    End Sub

    <Fact>
    Public Sub RemoteDesktopStartsMstscInEachSize()
        ' Each radio button maps to the size arguments that the expected mstsc line ends with
        ' after /admin.
        Dim sizes As New Dictionary(Of Func(Of rdp, RadioButton), String) From {
            {Function(t) t.rdbtnfull, "/f"}, {Function(t) t.rbtn1024, "/w 1024 /h 768"}, {Function(t) t.rbtn800, "/w 800 /h 600"}}
        For Each size In sizes
            UI.FromMenu(Of rdp)(Function(m) m.btnrdp,
                Sub(t)
                    size.Key(t).Checked = True
                    UI.Submit(t.txtip, "127.0.0.1", t.btnok)
                End Sub)
            ' Single both waits for the one line and deletes the log, so the next size starts from
            ' an empty log.
            Assert.Equal("mstsc.exe /v 127.0.0.1 /admin " & size.Value, UI.Recorded(1).Single())
        Next
    End Sub

    <Fact>
    Public Sub PsExecAndServicesStartTheirCommandAndRefuseTextThatIsNoHostName()
        UI.FromMenu(Of formpsexec)(Function(m) m.btnpsexec, Sub(t) UI.Submit(t.textippsexec, "localhost", t.btnpsexec))
        Assert.Equal("psexec.exe -u corp\tech \\localhost cmd.exe", UI.Recorded(1).Single())
        UI.FromMenu(Of formservices)(Function(m) m.btnservices, Sub(t) UI.Submit(t.textipservices, "127.0.0.2", t.btnservices))
        Assert.Equal("cmd.exe /c services.msc /computer:127.0.0.2", UI.Recorded(1).Single())
        ' The text "no host!" contains a space and a "!", so both tools must show their error
        ' label and start nothing.
        Dim psexec = UI.FromMenu(Of formpsexec)(Function(m) m.btnpsexec, Sub(t) UI.Submit(t.textippsexec, "no host!", t.btnpsexec))
        Dim services = UI.FromMenu(Of formservices)(Function(m) m.btnservices, Sub(t) UI.Submit(t.textipservices, "no host!", t.btnservices))
        Assert.Equal("IP Address is shutdown or Incorrect", psexec.lbnerror.Text)
        Assert.Equal("IP Address is shutdown or Incorrect", services.lbnerror.Text)
        Assert.Empty(UI.Recorded(0))
    End Sub

    <Fact>
    Public Sub ToolsShowTheirErrorForAnAddressOfNoHost()
        ' Spaces find no host here without a lookup; 0.0.0.0 passes the host-name check of PsExec and Services.
        Dim tools As New Dictionary(Of Func(Of formtechmenu, Button), String()) From {
            {Function(m) m.btnrdp, {"txtip", "btnok", "lbnerror", "  ", "IP Address is shutdown or incorrect"}},
            {Function(m) m.btnpcmanager, {"textipmgmt", "btnmgmt", "lbnerror", "  ", "IP Address is shutdown or Incorrect"}},
            {Function(m) m.btncstring, {"textipcstring", "btncstring", "lbn2", "  ", "Incorrect IP Address or machine is off"}},
            {Function(m) m.btnpingtools, {"textip", "btnfast", "lbnerror", "  ", "FAIL"}},
            {Function(m) m.btnpsexec, {"textippsexec", "btnpsexec", "lbnerror", "0.0.0.0", "IP Address is shutdown or Incorrect"}},
            {Function(m) m.btnservices, {"textipservices", "btnservices", "lbnerror", "0.0.0.0", "IP Address is shutdown or Incorrect"}}}
        For Each tool In tools
            ' Each value array holds, in order, the address box, the submit button, the error
            ' label, the address to type and the exact expected text. The wording and letter case
            ' of the text differ from tool to tool.
            Dim shown = UI.FromMenu(Of Form)(tool.Key,
                Sub(t) UI.Submit(t.Controls.Find(tool.Value(0), True).Single(), tool.Value(3), DirectCast(t.Controls.Find(tool.Value(1), True).Single(), Button)))
            Assert.Equal(tool.Value(4), shown.Controls.Find(tool.Value(2), True).Single().Text)
        Next
        Assert.Empty(UI.Recorded(0))
    End Sub

    <Fact>
    Public Sub ComputerManagementOpensForTheAddress()
        UI.FromMenu(Of formpcmanager)(Function(m) m.btnpcmanager, Sub(t) UI.Submit(t.textipmgmt, "127.0.0.1", t.btnmgmt))
        ' Computer Management is expected to be started through cmd /c with the address as
        ' /computer.
        Assert.Equal("cmd.exe /c compmgmt.msc /computer:127.0.0.1", UI.Recorded(1).Single())
    End Sub

    <Fact>
    Public Sub RegistryAndShareHelpersStartWithTheAddressAndKeepIt()
        Dim regedit = UI.FromMenu(Of formipregedit)(Function(m) m.btnipregedit, Sub(t) UI.Submit(t.textipregedit, "127.0.0.2", t.btnipregedit))
        Assert.Equal("remote_regedit.exe 127.0.0.2", UI.Recorded(1).Single())
        Dim cstring = UI.FromMenu(Of formcstring)(Function(m) m.btncstring, Sub(t) UI.Submit(t.textipcstring, "localhost", t.btncstring))
        Assert.Equal("cstring_menu.exe localhost", UI.Recorded(1).Single())
        ' Both helpers keep the address they launched with as an item of their address box.
        Assert.Equal({"127.0.0.2"}, regedit.textipregedit.Items.Cast(Of String)())
        Assert.Equal({"localhost"}, cstring.textipcstring.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub KillEndsTheProcessHereAndThroughTheRemoteForm()
        Dim victim = IO.Path.Combine(Environment.CurrentDirectory, "lordelio-victim")
        ' /bin/sleep is copied under a unique name, so killing by that name can reach only the
        ' process started here.
        IO.File.Copy("/bin/sleep", victim, True)
        Dim offThread = False
        For Each host In {"", "127.0.0.1"}
            Dim running = Process.Start(victim, "60")
            Dim tool = UI.FromMenu(Of formipkill)(Function(m) m.btnipkill,
                Sub(t)
                    ' The flag latches True if any write to the log box comes from a thread other
                    ' than the form's, and it is checked after both runs.
                    AddHandler t.richtextkill.TextChanged, Sub() offThread = offThread OrElse t.richtextkill.InvokeRequired
                    t.textipkill.Text = host
                    UI.Submit(t.textnamekill, "lordelio-victim", t.btnkill)
                    ' The kill runs in the background with its button disabled, so the button
                    ' turning Enabled again marks the end.
                    UI.WaitFor(Function() t.btnkill.Enabled)
                End Sub)
            Assert.True(running.WaitForExit(5000))
            ' The log line must name the killed process by its id.
            Assert.Contains("Process lordelio-victim killed: " & running.Id, tool.richtextkill.Text)
        Next
        Assert.False(offThread)
        Dim noHost = UI.FromMenu(Of formipkill)(Function(m) m.btnipkill,
            Sub(t)
                t.textipkill.Text = "  "
                UI.Submit(t.textnamekill, "lordelio-victim", t.btnkill)
                UI.WaitFor(Function() t.btnkill.Enabled)
            End Sub)
        ' The expected text is compared exactly, including the capital "Is" and the trailing
        ' space.
        Assert.Equal("IP Address Is shutdown or incorrect ", noHost.lbnerror.Text)
    End Sub

    <Fact>
    Public Sub CopiesAFolderToEachHostOfAListFileToCAndToACustomPathThenCloses()
        Dim source = IO.Path.Combine(Environment.CurrentDirectory, "copy-source")
        Dim hosts = IO.Path.Combine(Environment.CurrentDirectory, "hosts.txt")
        IO.Directory.CreateDirectory(source)
        IO.File.WriteAllText(IO.Path.Combine(source, "tool.txt"), "tool")
        ' The host list is separated by CRLF, and the source folder holds one file whose text is
        ' checked at each destination.
        IO.File.WriteAllText(hosts, "127.0.0.1" & vbCrLf & "localhost")
        Dim results As New List(Of String)
        UI.FromMenu(Of formcopydir)(Function(m) m.btncopydir,
            Sub(t)
                t.FolderBrowserDialog1.SelectedPath = source
                ' The folder dialog is answered with OK, so the SelectedPath set just before is
                ' taken as the source.
                UI.Modal(Sub() t.btnroot.PerformClick(), Sub(d) d.DialogResult = DialogResult.OK)
                UI.Modal(Sub() t.Button2.PerformClick(),
                         Sub(d)
                             Dim controls = d.Controls.Cast(Of Control)()
                             ' In the file dialog, the file-name box is the ComboBox with empty
                             ' text and is submitted with the Open button.
                             UI.Submit(controls.OfType(Of ComboBox)().Single(Function(c) c.Text = ""), hosts,
                                       controls.OfType(Of Button)().Single(Function(c) c.Text = "Open"))
                         End Sub)
                For Each customPath In {False, True}
                    ' The first pass copies to the root of C$, and the second copies to the custom
                    ' path below C$. Each pass waits for btncopyrun to be enabled again before the
                    ' next one starts.
                    t.checkpath.Checked = customPath
                    t.checkcstring.Checked = Not customPath
                    t.textcopydest.Text = "apps\tool\"
                    t.btncopyrun.PerformClick()
                    UI.WaitFor(Function() t.btncopyrun.Enabled)
                Next
                results.Add(t.boxresult.Text)
                t.btnclear.PerformClick()
                results.Add(t.boxresult.Text & t.textipremote.Text)
                t.btnexit.PerformClick()
            End Sub)
        ' After exit, the menu must be enabled again.
        Assert.True(Global.LordeLio.My.MyProject.Forms.formtechmenu.Enabled)
        ' Both passes write one line per host, and the joined text ends with an empty string after
        ' the last newline.
        Assert.Equal(String.Join(vbNewLine, {"127.0.0.1 successfully copied files", "localhost successfully copied files",
                     "127.0.0.1 successfully copied files", "localhost successfully copied files", ""}), results(0))
        ' Clear must empty both the result box and the host list.
        Assert.Equal("", results(1))
        For Each share In {"\\127.0.0.1\c$\", "\\localhost\c$\", "\\127.0.0.1\c$\apps\tool\", "\\localhost\c$\apps\tool\"}
            Assert.Equal("tool", IO.File.ReadAllText(IO.Path.Combine(share, "tool.txt")))
        Next
    End Sub

    <Fact>
    Public Sub CopyWritesTheFailureOfEachHostAndGoesOnAndStaysOpenWhileItRuns()
        ' A file where the C$ folder of 127.0.0.2 would go makes each copy there fail.
        IO.File.WriteAllText("\\127.0.0.2\c$\", "")
        Dim source = IO.Path.Combine(Environment.CurrentDirectory, "copy-source")
        IO.Directory.CreateDirectory(source)
        Dim offThread = False
        Dim openWhileBusy = False
        Dim results = ""
        UI.FromMenu(Of formcopydir)(Function(m) m.btncopydir,
            Sub(t)
                AddHandler t.boxresult.TextChanged, Sub() offThread = offThread OrElse t.boxresult.InvokeRequired
                t.FolderBrowserDialog1.SelectedPath = source
                t.textcopyroot.Text = source
                ' The list holds a spaces-only line and a repeated address; each line is attempted
                ' on its own, in order.
                t.textipremote.Text = String.Join(vbCrLf, {"  ", "127.0.0.2", "127.0.0.2", "localhost"})
                t.btncopyrun.PerformClick()
                t.Close()
                ' Closing while the copy runs must leave the form open.
                openWhileBusy = t.Visible
                UI.WaitFor(Function() t.btncopyrun.Enabled)
                results = t.boxresult.Text
                t.btnclear.PerformClick()
                t.btnexit.PerformClick()
            End Sub)
        Dim lines = results.Split({vbNewLine}, StringSplitOptions.None)
        ' The spaces-only host is kept as typed in front of its timeout message.
        Assert.Equal("    Ping timeout", lines(0))
        Assert.All({lines(1), lines(2)}, Sub(l) Assert.StartsWith("127.0.0.2   Could not complete operation", l))
        Assert.Equal({"localhost successfully copied files", ""}, lines.Skip(3))
        Assert.True(openWhileBusy)
        Assert.False(offThread)
    End Sub

    <Fact>
    Public Sub NetworkToolFastPingsPingsUntilStopAndTraces()
        Dim offThread = False
        Dim openWhilePinging = False
        Dim tool = UI.FromMenu(Of formpingtools)(Function(m) m.btnpingtools,
            Sub(t)
                AddHandler t.textboxping.TextChanged, Sub() offThread = offThread OrElse t.textboxping.InvokeRequired
                AddHandler t.textboxtracert.TextChanged, Sub() offThread = offThread OrElse t.textboxtracert.InvokeRequired
                UI.Submit(t.textip, "127.0.0.1", t.btnfast)
                t.btnstart.PerformClick()
                UI.WaitFor(Function() t.textboxping.Text.Contains("bytes from 127.0.0.1"))
                t.Close()
                openWhilePinging = t.Visible
                t.btnstop.PerformClick()
                UI.WaitFor(Function() t.btnstart.Enabled)
                Assert.Empty(Process.GetProcessesByName("ping"))
                ' Stop must leave no ping process running and must write a cancel notice; the
                ' prefix "Cancell" matches either spelling.
                Assert.Contains("Cancell", t.textboxping.Text)
                UI.Submit(t.textip, "  ", t.btnstart)
                UI.WaitFor(Function() t.btnstart.Enabled)
                ' A blank address must end with one line of ping's own error followed by
                ' Completed.
                Assert.Matches("^ping: [^\r\n]+\s+Completed$", t.textboxping.Text)
                t.textip.Text = "127.0.0.1"
                ' Selecting the second tab makes Start run a traceroute instead of a ping.
                t.tabsnet.SelectedIndex = 1
                t.btnstart.PerformClick()
                UI.WaitFor(Function() t.btnstart.Enabled)
            End Sub)
        Assert.True(openWhilePinging)
        Assert.False(offThread)
        Assert.Equal("CONNECTED", tool.lbnok.Text)
        Assert.Contains("traceroute to 127.0.0.1", tool.textboxtracert.Text)
        Assert.EndsWith("Completed", tool.textboxtracert.Text)
    End Sub

End Class
