Public Class SettingsTests
    Inherits FormTests

    <Fact>
    Public Sub Form1ReadsTheConfigFileIntoItsMembers()
        Dim f = StartForm1(ConfigFile("LControlKey+A//B//*//Key//True//100//note", "", "", "",
                                      "ReloadTimer:30", "ToggleKey:LControlKey+Q", "KanaModeDisable:True",
                                      "HanjaModeDisable:True", "ConsoleWindow:False", "ClickWithoutMove:True"))
        Assert.Equal({"LControlKey+A", "B", "*", "Key", "True", "100", "note"}, f.cfgArray(0))
        Assert.Equal(1, f.cfgArray.Count)
        Assert.Equal(30000, f.tmrKeyRehook.Interval)
        Assert.Equal("LControlKey+Q", f.ToggleKey)
        Assert.True(f.KanaModeDisable And f.HanjaModeDisable And f.cfgClickWithoutMove)
        Assert.False(f.Visible)

        ' A missing file gives no rules and the defaults.
        f = StartForm1(IO.Path.Combine(IO.Path.GetTempPath(), "no-such-config.ini"))
        Assert.Empty(f.cfgArray)
        Assert.Equal(60000, f.tmrKeyRehook.Interval)
        Assert.Equal("", f.ToggleKey)
    End Sub

    <Fact>
    Public Sub SaveAndCloseWritesTheRulesThatForm1ReadsBack()
        Dim path = ConfigFile()
        StartForm1(path)
        Dim s = App.Forms.Form2Setting
        s.Show()
        s.txtPressKey.Text = "LControlKey+A"
        s.txtReplaceKey.Text = "LShiftKey+B"
        s.btnAddProcess.PerformClick()
        s.rd2AutomaticText.Checked = True
        s.txtPressKey.Text = "F2"
        s.txtReplaceKey.Text = "one" & vbLf & "http://two"
        s.btnAddProcess.PerformClick()
        s.rd5MouseClick.Checked = True
        s.txtPressKey.Text = "F3"
        s.nmMouseX.Value = 120
        s.nmMouseY.Value = 45
        s.ComboBox1.Text = "RClick"
        s.btnAddProcess.PerformClick()
        s.txtToggleKey.Text = "F12"
        s.btnSaveClose.PerformClick()
        Assert.True(s.IsDisposed)

        Dim f = StartForm1(path)
        Assert.Equal({"LControlKey+A", "LShiftKey+B", "*", "Key", "True", "100", ""}, f.cfgArray(0))
        Assert.Equal({"F2", "one||http://two", "*", "String", "True", "100", ""}, f.cfgArray(1))
        Assert.Equal({"F3", "120.45", "*", "RClick", "True", "100", ""}, f.cfgArray(2))
        Assert.Equal("F12", f.ToggleKey)
    End Sub

    <Fact>
    Public Sub StartProgramRefusesAPathThatDoesNotExist()
        StartForm1(ConfigFile())
        Dim s = App.Forms.Form2Setting
        s.Show()
        s.txtPressKey.Text = "F4"
        s.rd3StartProcess.Checked = True
        s.txtReplaceKey.Text = "/no/such/program"
        Assert.Equal(1, WithModal(AddressOf s.btnAddProcess.PerformClick, Sub(box) box.Close()))
        Assert.Equal(0, s.dgv.Rows.Count)

        s.txtReplaceKey.Text = IO.Path.GetTempPath()
        Assert.Equal(0, WithModal(AddressOf s.btnAddProcess.PerformClick, Sub(box) box.Close()))
        Assert.Equal("Run", s.dgv.Rows(0).Cells(3).Value)
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesOnlyTheSelectedRow()
        StartForm1(ConfigFile("F1//a//*//String//True//100//", "F2//b//*//String//True//100//", "F3//c//*//String//True//100//"))
        Dim s = App.Forms.Form2Setting
        s.Show()
        Raise(s.dgv, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(3, s.dgv.Rows.Count)

        s.dgv.Rows(1).Selected = True
        Raise(s.dgv, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({"F1", "F3"}, {s.dgv.Rows(0).Cells(0).Value, s.dgv.Rows(1).Cells(0).Value})
    End Sub

    <Fact>
    Public Sub ManualEditDoneWritesItsFieldsIntoTheSelectedRow()
        StartForm1(ConfigFile("F1//a//*//String//True//100//", "F2//b//*//String//True//100//"))
        Dim s = App.Forms.Form2Setting
        s.Show()
        s.dgv.Rows(1).Selected = True
        Dim loaded As String = ""
        WithModal(Sub() Raise(s.dgv, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)),
                  Sub(m)
                      Dim manual = DirectCast(m, JallaTro.FrmManual)
                      loaded = manual.TextBox1.Text & " " & manual.TextBox2.Text
                      manual.TextBox1.Text = "F9"
                      manual.TextBox2.Text = "notepad"
                      manual.ComboBox1.Text = "Run"
                      manual.ComboBox2.Text = "False"
                      manual.nmInterval.Value = 5
                      manual.TextBox4.Text = "edited"
                      manual.Button1.PerformClick()
                  End Sub)
        Assert.Equal("F2 b", loaded)
        Assert.Equal({"F9", "notepad", "*", "Run", "False", "5", "edited"},
                     s.dgv.Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray())
    End Sub
End Class
