' Runs a donation and about window. On load it chooses Korean or English captions by the current
' culture name, then finds where each copyable value begins in its label and makes only that tail
' the clickable link area. Click handlers read text back starting at LinkArea.Start, so they
' depend on Load having set those areas after the final captions were assigned. Each handler then
' copies the value to the clipboard, opens it with the shell, or builds a web search from it. The
' form also shows the executable's link time, read from its PE header, and the MD5 of its own
' file, and it switches tabs when the mouse hovers over a tab header.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Reflection
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

''' <summary>
''' The tab icon and caption code in Load indexes TabControl1 pages 0 to 6, so the designer must
''' supply at least seven pages.
''' </summary>
Public Class doform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frees the native icon handle made in doform_Load. It is called from the Disposed handler, so
    ''' the handle outlives every use of the form's Icon.
    ''' </summary>
    Private Declare Function DestroyIcon Lib "user32" (ByVal hIcon As IntPtr) As Boolean

    ''' <summary>
    ''' Streams the whole file through MD5 and returns 32 lowercase hex characters. FileMode.Open
    ''' throws if the path does not exist, and both the stream and the hasher are disposed on return
    ''' or on an exception.
    ''' </summary>
    Public Shared Function MD5CalcFile(ByVal filepath As String) _
                As String
        Using reader As New System.IO.FileStream _
            (filepath, IO.FileMode.Open, IO.FileAccess.Read)
            Using md5 As New System.Security.Cryptography. _
                      MD5CryptoServiceProvider
                Dim hash() As Byte = md5.ComputeHash(reader)
                Return ByteArrayToString(hash)
            End Using
        End Using
    End Function ' MD5CalcFile

    ''' <summary>
    ''' Writes each byte as two hex digits, so 16 MD5 bytes give 32 characters, and the builder is
    ''' sized to that up front. X2 yields uppercase, hence the final ToLower: byte 171 becomes "AB"
    ''' and then "ab".
    ''' </summary>
    Private Shared Function ByteArrayToString(ByVal arrInput() As Byte) _
                            As String
        Dim strOutput As New System.Text.StringBuilder(arrInput.Length * 2)
        For i As Integer = 0 To arrInput.Length - 1
            strOutput.Append(arrInput(i).ToString("X2"))
        Next

        Return strOutput.ToString().ToLower
    End Function ' ByteArrayToString
    ''' <summary>
    ''' Returns the timestamp the linker stored in the file header of the assembly's file. It is a
    ''' count of seconds since 1970 in UTC, converted to target or, when target is Nothing, to the
    ''' local time zone.
    ''' </summary>
    Function GetLinkerTime(assembly As Assembly, Optional target As TimeZoneInfo = Nothing) As DateTime
        Dim filePath = assembly.Location

        ' Only the first 2048 bytes are read. The PE header must therefore start early enough that
        ' offset + 12 fits in the buffer; otherwise BitConverter throws.
        Dim buffer = New Byte(2047) {}
        Using stream = New FileStream(filePath, FileMode.Open, FileAccess.Read)
            stream.Read(buffer, 0, 2048)
        End Using

        ' The field at 0x3C holds the file offset of the PE signature. The 4-byte signature,
        ' 2-byte machine field and 2-byte section count follow it, which puts the timestamp at
        ' offset + 8.
        Dim offset = BitConverter.ToInt32(buffer, &H3C)
        Dim secondsSince1970 = BitConverter.ToInt32(buffer, offset + 8)
        Dim epoch = New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)

        Dim linkTimeUtc = epoch.AddSeconds(secondsSince1970)

        ' If returns target when it is not Nothing, so callers that omit it, such as doform_Load,
        ' get local time.
        Dim tz = If(target, TimeZoneInfo.Local)
        Dim localTime = TimeZoneInfo.ConvertTimeFromUtc(linkTimeUtc, tz)

        Return localTime
    End Function
    ''' <summary>
    ''' Passes the entire label text to the shell, so lnkPaypal's designer text must itself be an
    ''' address the shell can open. The black visited color marks the link as used.
    ''' </summary>
    Private Sub lnkPaypal_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPaypal.LinkClicked

        Process.Start(lnkPaypal.Text)
        lnkPaypal.LinkVisited = True
        lnkPaypal.VisitedLinkColor = Color.Black
    End Sub
    ''' <summary>
    ''' Load stores the full text length as the LinkArea length, so Length minus Start is exactly
    ''' the text from the match to the end. For example, a 60-character text matched at 53 gives
    ''' Substring(53, 7).
    ''' </summary>
    Private Sub lnkKakaoID_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKakaoID.LinkClicked
        Clipboard.SetText(lnkKakaoID.Text.Substring(lnkKakaoID.LinkArea.Start, lnkKakaoID.LinkArea.Length - lnkKakaoID.LinkArea.Start))
        lnkKakaoID.LinkVisited = True
        lnkKakaoID.VisitedLinkColor = Color.Black
    End Sub

    ''' <summary>
    ''' Copies the same tail as lnkKakaoID, but strips dashes so that only digits reach the
    ''' clipboard, for example "12-34" becomes "1234".
    ''' </summary>
    Private Sub lnkKakaoBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKakaoBank.LinkClicked
        Clipboard.SetText(Replace(lnkKakaoBank.Text.Substring(lnkKakaoBank.LinkArea.Start, lnkKakaoBank.LinkArea.Length - lnkKakaoBank.LinkArea.Start), "-", ""))
        lnkKakaoBank.LinkVisited = True
        lnkKakaoBank.VisitedLinkColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same dash-stripping copy, starting where Load found the first "100" in the caption.
    ''' </summary>
    Private Sub lnkKbank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKbank.LinkClicked
        Clipboard.SetText(Replace(lnkKbank.Text.Substring(lnkKbank.LinkArea.Start, lnkKbank.LinkArea.Length - lnkKbank.LinkArea.Start), "-", ""))
        lnkKbank.LinkVisited = True
        lnkKbank.VisitedLinkColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same dash-stripping copy, starting where Load found the first "1000" in the caption.
    ''' </summary>
    Private Sub lnkTossBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTossBank.LinkClicked
        Clipboard.SetText(Replace(lnkTossBank.Text.Substring(lnkTossBank.LinkArea.Start, lnkTossBank.LinkArea.Length - lnkTossBank.LinkArea.Start), "-", ""))
        lnkTossBank.LinkVisited = True
        lnkTossBank.VisitedLinkColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same dash-stripping copy, starting where Load found the first "010" in the caption.
    ''' </summary>
    Private Sub lnkWooriBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWooriBank.LinkClicked
        Clipboard.SetText(Replace(lnkWooriBank.Text.Substring(lnkWooriBank.LinkArea.Start, lnkWooriBank.LinkArea.Length - lnkWooriBank.LinkArea.Start), "-", ""))
        lnkWooriBank.LinkVisited = True
        lnkWooriBank.VisitedLinkColor = Color.Black
    End Sub

    ''' <summary>
    ''' Copies the address tail the same way as lnkKakaoID. The Korean confirmation appears only
    ''' when the culture name is exactly ko-KR, so any other culture, including neutral "ko", gets
    ''' the English message.
    ''' </summary>
    Private Sub lnkEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEmail.LinkClicked
        Clipboard.SetText(lnkEmail.Text.Substring(lnkEmail.LinkArea.Start, lnkEmail.LinkArea.Length - lnkEmail.LinkArea.Start))
        If System.Globalization.CultureInfo.CurrentCulture.Name = "ko-KR" Then
            MsgBox("메일주소가 클립보드로 복사되었습니다.")
        Else
            MsgBox("E-mail address has been copied to clipboard.")

        End If
        lnkEmail.LinkVisited = True
        lnkEmail.VisitedLinkColor = Color.Black
    End Sub
    ''' <summary>
    ''' Order matters here. Captions are replaced first, and link areas are computed afterwards from
    ''' the final text, because every click handler later slices its text from those starts.
    ''' </summary>
    Private Sub doform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim BuildTime As DateTime
        ' Computed before the culture branch because both branches print it with the same
        ' "yyyy-MM-dd HH:mm" format.
        BuildTime = GetLinkerTime(Reflection.Assembly.GetExecutingAssembly())
        Me.Text = Form1.lngDonation
        Dim bm As Bitmap
        bm = My.Resources.Resources.imgAbout
        ' GetHicon creates a native icon that is separate from the bitmap, so disposing bm right
        ' after leaves the handle valid until DestroyIcon runs.
        Dim hIcon As IntPtr = bm.GetHicon()
        Me.Icon = Icon.FromHandle(hIcon)
        ' Icon.FromHandle does not own the handle, so it is destroyed with the window.
        bm.Dispose()
        AddHandler Me.Disposed, Sub() DestroyIcon(hIcon)
        pboxKakao.Image = My.Resources.qr1kakaopay
        pboxToss.Image = My.Resources.qr2toss
        pboxPaypal.Image = My.Resources.qr3paypal
        pboxOpenchat.Image = My.Resources.qr4chat

        ' Clearing first makes the keys "0" to "6" added below the only entries, whatever the
        ' designer put in ImageList1.
        ImageList1.Images.Clear()

        ImageList1.Images.Add("0", My.Resources.imgKakaoPay)
        ' ImageKey is a string, so 0 is converted to "0" and matches the key just added. Each tab
        ' index gets the image added under the same number.
        TabControl1.TabPages(0).ImageKey = 0
        ImageList1.Images.Add("1", My.Resources.imgToss)
        TabControl1.TabPages(1).ImageKey = 1
        ImageList1.Images.Add("2", My.Resources.imgPaypal)
        TabControl1.TabPages(2).ImageKey = 2
        ImageList1.Images.Add("3", My.Resources.imgOpenchat)
        TabControl1.TabPages(3).ImageKey = 3
        ImageList1.Images.Add("4", My.Resources.imgBankID)
        TabControl1.TabPages(4).ImageKey = 4

        ImageList1.Images.Add("5", My.Resources.imgAbout)
        TabControl1.TabPages(5).ImageKey = 5
        ImageList1.Images.Add("6", My.Resources.imgCoding)
        TabControl1.TabPages(6).ImageKey = 6


        ' Non-Korean cultures get English captions for every label. The Korean branch keeps the
        ' designer captions except for the name, build date, hash, VirusTotal and file-location
        ' links it sets itself.
        If System.Globalization.CultureInfo.CurrentCulture.Name <> "ko-KR" Then
            lblPaypal.Text = "Donate via Paypal (Go to Paypal Website)"
            lnkKakaoID.Text = "KakaoTalk ID and NaverPay ID (Copy to Clipboard) soltezo"
            lnkKakaoBank.Text = "Kakao-Bank Account Number (Copy to Clipboard) 3333-00-0000000"

            lnkWooriBank.Text = "Woori-Bank Account Number (Copy to Clipboard) 010-0000-0000"
            lnkKbank.Text = "Kbank Account Number (Copy to Clipboard) 100-000-000-000"
            lnkTossBank.Text = "TossBank Account Number (Copy to Clipboard) 1000-0000-0000"
            lblQRcode.Text = "KakaoPay QR Code(1,000 Won)"
            lnkEmail.Text = "Email : soltezo@mail.example"
            lblName.Text = "Name : 길동 홍 (Gildong Hong)"
            lnkUrlCopy.Text = "Copy URL"
            Label1.Text = "KakaoTalk OpenChat QR code"
            LinkLabel1.Text = "CopyUrl and Goto Website"
            lnkYoutube.Text = "Youtube Channel. Subscribe, Thumbs up. https://video.example/channel/sample"
            lnkNaverblog.Text = "Go to My Blog(Naver). https://blog-one.example/sample"
            lnkTistoryblog.Text = "Go to My Blog(Tistory). https://blog-two.example"
            TabPage1.Text = "Donation (KakaoPay)"
            TabPage2.Text = "TossBank"
            TabPage3.Text = "Join KakaoTalk OpenChat"
            TabPage4.Text = "Paypal"
            TabPage5.Text = "Bank ID"
            TabPage6.Text = "About Me"
            TabPage7.Text = "Coding"
            Label2.Text = "TossBank QR Code"
            LinkLabel2.Text = "Copy URL"

            lblBuildDate.Text = "Build Date : " & BuildTime.ToString("yyyy-MM-dd HH:mm")
            ' Reads and hashes the running executable every time this form loads.
            lnkMD5.Text = "Google Search MD5 : " & MD5CalcFile(System.Windows.Forms.Application.ExecutablePath)
            lnkExename.Text = "Application Name : " & Form1.exe_name
        Else
            lnkExename.Text = "프로그램 이름 : " & Form1.exe_name
            lblBuildDate.Text = "빌드 날짜 : " & BuildTime.ToString("yyyy-MM-dd HH:mm")
            lnkMD5.Text = "구글에서 파일 해시 검색 MD5 : " & MD5CalcFile(System.Windows.Forms.Application.ExecutablePath)
            lnkVirusTotal.Text = "바이러스 토탈 홈페이지로 이동"
            lnkOpenFileLocation.Text = "탐색기로 실행 파일 위치 열기"
        End If


        ' Runs after the icons were assigned and removes whichever page is last, which is index 6
        ' of the seven pages given icons above.
        If System.Globalization.CultureInfo.CurrentCulture.Name <> "ko-KR" Then
            TabControl1.TabPages.RemoveAt(TabControl1.TabPages.Count - 1)
        End If

        Dim index As Integer
        ' Each pattern must first occur where the copied value begins. An earlier "100", "010" or
        ' "soltezo" in the label text would shift the link start.
        Dim w As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(lnkKakaoID.Text, "soltezo")
        ' If there is no match, the designer LinkArea stays in place and the click handler copies
        ' from that start instead.
        If w.Success Then
            index = w.Index
            ' The length is set to the full text length, not the remaining count. The handlers
            ' subtract Start from it, or from Text.Length, to get exactly the tail.
            lnkKakaoID.LinkArea = New LinkArea(index, lnkKakaoID.Text.Length)
        End If
        w = System.Text.RegularExpressions.Regex.Match(lnkKakaoBank.Text, "3333")
        If w.Success Then
            index = w.Index
            Console.WriteLine("3333 " & index)
            lnkKakaoBank.LinkArea = New LinkArea(index, lnkKakaoBank.Text.Length)
        End If
        w = System.Text.RegularExpressions.Regex.Match(lnkKbank.Text, "100")
        If w.Success Then
            index = w.Index
            lnkKbank.LinkArea = New LinkArea(index, lnkKbank.Text.Length)
        End If
        w = System.Text.RegularExpressions.Regex.Match(lnkTossBank.Text, "1000")
        If w.Success Then
            index = w.Index
            lnkTossBank.LinkArea = New LinkArea(index, lnkTossBank.Text.Length)
        End If

        w = System.Text.RegularExpressions.Regex.Match(lnkWooriBank.Text, "010")
        If w.Success Then
            index = w.Index
            Console.WriteLine("010 " & index)
            lnkWooriBank.LinkArea = New LinkArea(index, lnkWooriBank.Text.Length)
        End If


        w = System.Text.RegularExpressions.Regex.Match(lnkEmail.Text, "soltezo")
        If w.Success Then
            index = w.Index
            lnkEmail.LinkArea = New LinkArea(index, lnkEmail.Text.Length)
        End If

        ' Each web link starts at the first "https", so the caption before it is not clickable and
        ' the handler opens only the address.
        w = System.Text.RegularExpressions.Regex.Match(lnkYoutube.Text, "https")
        If w.Success Then
            index = w.Index
            lnkYoutube.LinkArea = New LinkArea(index, lnkYoutube.Text.Length)
        End If


        w = System.Text.RegularExpressions.Regex.Match(lnkNaverblog.Text, "https")
        If w.Success Then
            index = w.Index
            lnkNaverblog.LinkArea = New LinkArea(index, lnkNaverblog.Text.Length)
        End If

        w = System.Text.RegularExpressions.Regex.Match(lnkTistoryblog.Text, "https")
        If w.Success Then
            index = w.Index
            lnkTistoryblog.LinkArea = New LinkArea(index, lnkTistoryblog.Text.Length)
        End If


        ' Group 1 begins right after "MD5 : ". With the English caption that is index 20, so the
        ' link covers only the 32-character hash. The pattern needs at least one character after
        ' the separator; otherwise nothing matches and the designer area is kept.
        w = System.Text.RegularExpressions.Regex.Match(lnkMD5.Text, "MD5 : (..*)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If w.Success Then
            index = w.Groups(1).Index
            lnkMD5.LinkArea = New LinkArea(index, lnkMD5.Text.Length)
        End If
        ' Matches the first " : " in the caption, so the link starts at the program name, for
        ' example at index 19 after "Application Name : ". An empty Form1.exe_name gives no match.
        w = System.Text.RegularExpressions.Regex.Match(lnkExename.Text, " : (..*)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If w.Success Then
            index = w.Groups(1).Index
            lnkExename.LinkArea = New LinkArea(index, lnkExename.Text.Length)
        End If

    End Sub


    ''' <summary>
    ''' Copies a fixed address rather than the label text, so changing lnkUrlCopy's caption does not
    ''' change what is copied.
    ''' </summary>
    Private Sub lnkUrlCopy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUrlCopy.LinkClicked
        Clipboard.SetText("https://qr.kakaopay.example/donation")
        lnkUrlCopy.LinkVisited = True
        lnkUrlCopy.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkYoutube_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkYoutube.LinkClicked
        ' Takes Text.Length minus Start, which is everything from the matched "https" to the end,
        ' and lets the shell open it with the default handler.
        Process.Start(lnkYoutube.Text.Substring(lnkYoutube.LinkArea.Start, lnkYoutube.Text.Length - lnkYoutube.LinkArea.Start))
        lnkYoutube.LinkVisited = True
        lnkYoutube.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkNaverblog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNaverblog.LinkClicked
        ' Same slicing as lnkYoutube: the tail from the first "https" is handed to the shell.
        Process.Start(lnkNaverblog.Text.Substring(lnkNaverblog.LinkArea.Start, lnkNaverblog.Text.Length - lnkNaverblog.LinkArea.Start))

        lnkNaverblog.LinkVisited = True
        lnkNaverblog.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkTistoryblog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTistoryblog.LinkClicked
        ' Same slicing as lnkYoutube for the second blog address.
        Process.Start(lnkTistoryblog.Text.Substring(lnkTistoryblog.LinkArea.Start, lnkTistoryblog.Text.Length - lnkTistoryblog.LinkArea.Start))
        lnkTistoryblog.LinkVisited = True
        lnkTistoryblog.VisitedLinkColor = Color.Black

    End Sub
    Private Sub lnkMD5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMD5.LinkClicked
        ' Takes the hash tail set in Load and escapes it, so the whole value arrives in the q
        ' parameter as one search term.
        Dim strQuery As String = lnkMD5.Text.Substring(lnkMD5.LinkArea.Start, lnkMD5.Text.Length - lnkMD5.LinkArea.Start)
        strQuery = Uri.EscapeDataString(strQuery)
        Process.Start("https://www.google.com/search?q=" & strQuery)
        lnkMD5.LinkVisited = True
        lnkMD5.VisitedLinkColor = Color.Black

    End Sub
    Private Sub lnkExename_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExename.LinkClicked
        ' Same search as lnkMD5, using the name tail after the first " : ". Escaping keeps spaces
        ' or symbols in the name from breaking the query string.
        Dim strQuery As String = lnkExename.Text.Substring(lnkExename.LinkArea.Start, lnkExename.Text.Length - lnkExename.LinkArea.Start)
        strQuery = Uri.EscapeDataString(strQuery)
        Process.Start("https://www.google.com/search?q=" & strQuery)
        lnkExename.LinkVisited = True
        lnkExename.VisitedLinkColor = Color.Black

    End Sub
    ''' <summary>
    ''' Opens the room address and also leaves the same address on the clipboard for pasting
    ''' elsewhere.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://openchat.example/room")
        Clipboard.SetText("https://openchat.example/room")

        LinkLabel1.LinkVisited = True
        LinkLabel1.VisitedLinkColor = Color.Black
    End Sub

    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabControl1.MouseMove
        ' A 1x1 rectangle at the cursor turns the header hit test into a plain intersection check.
        Dim r As New Rectangle(e.X, e.Y, 1, 1)

        ' look for which tab that the user is hovering over
        ' if found it, set that tab as the active tab
        For i As Integer = 0 To Me.TabControl1.TabCount - 1
            ' GetTabRect covers only the tab header, so hovering over a header selects that tab
            ' without a click. Exit For keeps the first header hit.
            If Me.TabControl1.GetTabRect(i).IntersectsWith(r) Then
                TabControl1.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Copies a fixed deep link with preset query fields; the label's own text is not used.
        Clipboard.SetText("supertoss://send?amount=0&bank=%ED%86%A0%EC%8A%A4%EB%B1%85%ED%81%AC&accountNo=100000000000&origin=qr")

        LinkLabel2.LinkVisited = True
        LinkLabel2.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkVirusTotal_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVirusTotal.LinkClicked
        ' Opens the site with the shell; nothing else on the form changes.
        Process.Start("https://www.virustotal.com/")

    End Sub

    Private Sub lnkOpenFileLocation_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOpenFileLocation.LinkClicked
        ' "explorer /select" opens the folder with the file highlighted. BaseDirectory already
        ' ends with a separator, and ".exe" is appended, so Form1.exe_name must not include the
        ' extension. The quotes keep a path with spaces as one argument.
        Process.Start("explorer.exe", "/select, """ & System.AppDomain.CurrentDomain.BaseDirectory & Form1.exe_name & ".exe""")

    End Sub
End Class
