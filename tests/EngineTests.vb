''' <summary>
''' The keyboard engine: the program runs with the Windows stand-in, whose standard input is the
''' keyboard and whose standard output shows what the program injected.
''' </summary>
Public Class EngineTests
    Inherits FormTests

    Private Shared ReadOnly Settings As String() = {"", "", "", "ReloadTimer:60", "ToggleKey:F12", "KanaModeDisable:True",
                                                   "HanjaModeDisable:False", "ConsoleWindow:False", "ClickWithoutMove:False"}

    <Fact>
    Public Sub KeyRulePressesItsKeysCombinedOrInTurn()
        Dim output = RunProgram({"LControlKey+A//LShiftKey+B//*//Key//True//1//", "F2//LShiftKey+B//*//Key//False//1//"},
                                "down 162", "down 65", "up 65", "up 162", "down 113", "up 113")
        Assert.Equal(Lines("in down 162 passed",
                           "out key down 160", "out key down 66", "out key up 66", "out key up 160",
                           "in down 65 swallowed", "in up 65 passed", "in up 162 passed",
                           "out key down 160", "out key up 160", "out key down 66", "out key up 66",
                           "in down 113 swallowed", "in up 113 passed"), output)
    End Sub

    <Fact>
    Public Sub StringRuleTypesItsTextWithLineBreaks()
        Dim output = RunProgram({"F2//가a||b//*//String//True//100//"}, "down 113")
        Assert.Equal(Lines("out char down 가", "out char up 가", "out char down a", "out char up a",
                           "out key down 13", "out key up 13", "out char down b", "out char up b",
                           "in down 113 swallowed"), output)
    End Sub

    <Fact>
    Public Sub RunRuleStartsItsProgram()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim script = IO.Path.Combine(folder, "start.sh")
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch """ & folder & "/started""" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Assert.Equal(Lines("in down 118 swallowed"), RunProgram({"F7//" & script & "//*//Run//True//100//"}, "down 118"))
        Assert.True(WaitForFile(IO.Path.Combine(folder, "started")))
    End Sub

    <Fact>
    Public Sub BlockRuleOnlySwallowsItsHotkey()
        Assert.Equal(Lines("in down 117 swallowed", "in up 117 passed", "in down 118 passed"),
                     RunProgram({"F6//x//*//Block//True//100//"}, "down 117", "up 117", "down 118"))
    End Sub

    <Fact>
    Public Sub MouseRulesClickAtXYAndReturnWithClickWithoutMove()
        Dim rules = {"F8//120.45//*//LClick//True//100//", "F9//7.8//*//WheelDown//True//100//"}
        Assert.Equal(Lines("out cursor 120 45", "out mouse leftdown", "out mouse leftup", "in down 119 swallowed", "in up 119 passed",
                           "out cursor 7 8", "out mouse wheel -120", "in down 120 swallowed"),
                     RunProgram(rules.Concat(Settings).ToArray(), "down 119", "up 119", "down 120"))
        Assert.Equal(Lines("out cursor 120 45", "out mouse leftdown", "out mouse leftup", "out cursor 0 0", "in down 119 swallowed"),
                     RunProgram(rules.Concat(Settings).Append("ClickWithoutMove:True").ToArray(), "down 119"))
    End Sub

    <Fact>
    Public Sub RuleForAnotherProcessFiresOnlyWhileItsWindowIsInFront()
        Using other As Process = Process.Start("sleep", "30")
            Dim output = RunProgram({"F5//x//notepad, sleep//String//True//100//"}, "down 116", "up 116", "focus " & other.Id, "down 116")
            other.Kill()
            Assert.Equal(Lines("in down 116 passed", "in up 116 passed", "out char down x", "out char up x", "in down 116 swallowed"), output)
        End Using
    End Sub

    <Fact>
    Public Sub ToggleKeyStopsAndRestartsTheRules()
        Dim output = RunProgram({"A//x//*//String//True//100//"}.Concat(Settings).ToArray(),
                                "down 65", "up 65", "down 123", "up 123", "down 65", "up 65", "down 123", "up 123", "down 65")
        Assert.Equal(Lines("out char down x", "out char up x", "in down 65 swallowed", "in up 65 passed",
                           "in down 123 swallowed", "in up 123 passed", "in down 65 passed", "in up 65 passed",
                           "in down 123 swallowed", "in up 123 passed",
                           "out char down x", "out char up x", "in down 65 swallowed"), output)
    End Sub

    <Fact>
    Public Sub HookIsInstalledAgainEveryReloadTimerSeconds()
        Assert.Equal(Lines("out char down x", "out char up x", "in down 65 swallowed"),
                     RunProgram({"A//x//*//String//True//100//", "", "ReloadTimer:1"}, "wait 2500", "down 65"))
    End Sub

    <Fact>
    Public Sub KanaModeIsSwallowedOnlyWhenDisabled()
        Assert.Equal(Lines("in down 21 swallowed", "in up 21 passed", "in down 25 passed"),
                     RunProgram(Settings, "down 21", "up 21", "down 25"))
    End Sub

    <Fact>
    Public Sub CaptureFillsTheFocusedBoxInsteadOfActing()
        Dim f = StartForm1(ConfigFile("LControlKey+A//B//*//Key//True//100//"))
        Dim s = App.Forms.Form2Setting
        s.Show()
        s.txtPressKey.Focus()
        Application.DoEvents()
        Press(f, 162, 65, -65, -162)
        Assert.Equal("LControlKey+A", s.txtPressKey.Text)

        ' txtReplaceKey captures only while Replace Key is chosen.
        s.rd2AutomaticText.Checked = True
        s.txtReplaceKey.Focus()
        Application.DoEvents()
        Press(f, 66, -66)
        Assert.Equal("", s.txtReplaceKey.Text)
        s.rd1ReplaceKey.Checked = True
        Press(f, 160, 66, -66, -160)
        Assert.Equal("LShiftKey+B", s.txtReplaceKey.Text)
    End Sub
End Class
