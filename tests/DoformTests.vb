''' <summary>
''' The donation/about window, opened from the tray menu as the user does.
''' </summary>
Public Class DoformTests
    Inherits FormTests

    Private Function OpenDonation(ByVal culture As String) As JallaTro.doform
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        StartForm1(ConfigFile()).mnuDonation.PerformClick()
        Application.DoEvents()
        Return App.Forms.doform
    End Function

    Private Function Click(ByVal link As LinkLabel) As String
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Return Clipboard.GetText()
    End Function

    <Fact>
    Public Sub OpensInEnglishOrKorean()
        Dim d = OpenDonation("en-US")
        Assert.Equal("Donation", d.Text)
        Assert.Equal(6, d.TabControl1.TabCount)
        Assert.Equal("About Me", d.TabPage6.Text)
        Assert.Equal(New Drawing.Size(16, 16), d.pboxKakao.Image.Size)
        d.Close()

        d = OpenDonation("ko-KR")
        Assert.Equal("후원하기", d.Text)
        Assert.Equal(7, d.TabControl1.TabCount)
        Assert.Equal("탐색기로 실행 파일 위치 열기", d.lnkOpenFileLocation.Text)
        Assert.Equal(7, d.ImageList1.Images.Count)
    End Sub

    <Fact>
    Public Sub CopyLinksCopyOnlyTheirValue()
        Dim d = OpenDonation("en-US")
        Assert.Equal("soltezo", Click(d.lnkKakaoID))
        Assert.Equal("3333000000000", Click(d.lnkKakaoBank))
        Assert.Equal("01000000000", Click(d.lnkWooriBank))
        Assert.Equal("100000000000", Click(d.lnkKbank))
        Assert.Equal("100000000000", Click(d.lnkTossBank))
        Assert.Equal("https://qr.kakaopay.example/donation", Click(d.lnkUrlCopy))
        Assert.StartsWith("supertoss://send?", Click(d.LinkLabel2))
        Dim copied As String = ""
        Assert.Equal(1, WithModal(Sub() copied = Click(d.lnkEmail), Sub(box) box.Close()))
        Assert.Equal("soltezo@mail.example", copied)
    End Sub

    <Fact>
    Public Sub AboutMeShowsNameBuildDateAndMD5()
        Dim d = OpenDonation("en-US")
        Assert.Equal("Application Name : " & App.Forms.Form1.exe_name, d.lnkExename.Text)
        Dim built = IO.File.GetLastWriteTime(GetType(JallaTro.doform).Assembly.Location)
        Assert.InRange(Date.ParseExact(d.lblBuildDate.Text, "'Build Date : 'yyyy-MM-dd HH:mm", Nothing), built.AddHours(-1), built)
        Dim hash = Security.Cryptography.MD5.Create().ComputeHash(IO.File.ReadAllBytes(Application.ExecutablePath))
        Assert.Equal("Google Search MD5 : " & BitConverter.ToString(hash).Replace("-", "").ToLower(), d.lnkMD5.Text)
    End Sub

    <Fact>
    Public Sub OpenFileLocationAsksExplorerToSelectTheProgram()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        IO.File.WriteAllText(folder & "/explorer.exe", "#!/bin/sh" & vbLf & "echo ""$@"" > """ & folder & "/asked""" & vbLf)
        Process.Start("chmod", "+x " & folder & "/explorer.exe").WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Dim d = OpenDonation("en-US")
            Raise(d.lnkOpenFileLocation, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(d.lnkOpenFileLocation.Links(0)))
            WaitForFile(folder & "/asked")
            Assert.Equal("/select, " & AppDomain.CurrentDomain.BaseDirectory & App.Forms.Form1.exe_name & ".exe",
                         IO.File.ReadAllText(folder & "/asked").TrimEnd())
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub HoveringOverATabSelectsIt()
        Dim d = OpenDonation("en-US")
        Dim header = d.TabControl1.GetTabRect(3)
        Raise(d.TabControl1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, header.X + 2, header.Y + 2, 0))
        Assert.Equal(3, d.TabControl1.SelectedIndex)
    End Sub
End Class
