<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doform
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblPaypal = New System.Windows.Forms.Label()
        Me.lnkPaypal = New System.Windows.Forms.LinkLabel()
        Me.lnkKakaoID = New System.Windows.Forms.LinkLabel()
        Me.lnkKakaoBank = New System.Windows.Forms.LinkLabel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lnkWooriBank = New System.Windows.Forms.LinkLabel()
        Me.lnkEmail = New System.Windows.Forms.LinkLabel()
        Me.lblQRcode = New System.Windows.Forms.Label()
        Me.lnkUrlCopy = New System.Windows.Forms.LinkLabel()
        Me.lnkYoutube = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pboxKakao = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pboxToss = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pboxPaypal = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pboxOpenchat = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lnkTossBank = New System.Windows.Forms.LinkLabel()
        Me.lnkKbank = New System.Windows.Forms.LinkLabel()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lnkExename = New System.Windows.Forms.LinkLabel()
        Me.lnkVirusTotal = New System.Windows.Forms.LinkLabel()
        Me.lnkMD5 = New System.Windows.Forms.LinkLabel()
        Me.lblBuildDate = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lnkNaverblog = New System.Windows.Forms.LinkLabel()
        Me.lnkTistoryblog = New System.Windows.Forms.LinkLabel()
        Me.lnkOpenFileLocation = New System.Windows.Forms.LinkLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pboxKakao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.pboxToss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.pboxPaypal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pboxOpenchat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPaypal
        '
        Me.lblPaypal.AutoSize = True
        Me.lblPaypal.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPaypal.Location = New System.Drawing.Point(313, 21)
        Me.lblPaypal.Name = "lblPaypal"
        Me.lblPaypal.Size = New System.Drawing.Size(299, 15)
        Me.lblPaypal.TabIndex = 0
        Me.lblPaypal.Text = "페이팔 기부 링크 (페이팔 홈페이지로 이동)"
        '
        'lnkPaypal
        '
        Me.lnkPaypal.AutoSize = True
        Me.lnkPaypal.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkPaypal.Location = New System.Drawing.Point(313, 46)
        Me.lnkPaypal.Name = "lnkPaypal"
        Me.lnkPaypal.Size = New System.Drawing.Size(220, 15)
        Me.lnkPaypal.TabIndex = 1
        Me.lnkPaypal.TabStop = True
        Me.lnkPaypal.Text = "https://www.paypal.example/donation"
        '
        'lnkKakaoID
        '
        Me.lnkKakaoID.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkKakaoID.Location = New System.Drawing.Point(18, 24)
        Me.lnkKakaoID.Name = "lnkKakaoID"
        Me.lnkKakaoID.Size = New System.Drawing.Size(790, 15)
        Me.lnkKakaoID.TabIndex = 0
        Me.lnkKakaoID.TabStop = True
        Me.lnkKakaoID.Text = "카카오톡, 네이버라인, 네이버페이 아이디 (클립보드로 복사) soltezo"
        '
        'lnkKakaoBank
        '
        Me.lnkKakaoBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkKakaoBank.Location = New System.Drawing.Point(11, 38)
        Me.lnkKakaoBank.Name = "lnkKakaoBank"
        Me.lnkKakaoBank.Size = New System.Drawing.Size(766, 15)
        Me.lnkKakaoBank.TabIndex = 0
        Me.lnkKakaoBank.TabStop = True
        Me.lnkKakaoBank.Text = "카카오뱅크 계좌번호 (숫자만 클립보드로 복사) 3333-00-0000000"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName.Location = New System.Drawing.Point(18, 204)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(102, 15)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "이름 : 홍 길동"
        '
        'lnkWooriBank
        '
        Me.lnkWooriBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkWooriBank.Location = New System.Drawing.Point(11, 86)
        Me.lnkWooriBank.Name = "lnkWooriBank"
        Me.lnkWooriBank.Size = New System.Drawing.Size(766, 15)
        Me.lnkWooriBank.TabIndex = 1
        Me.lnkWooriBank.TabStop = True
        Me.lnkWooriBank.Text = "우리은행 계좌번호 (연락처와 동일) 010-0000-0000"
        '
        'lnkEmail
        '
        Me.lnkEmail.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkEmail.Location = New System.Drawing.Point(18, 60)
        Me.lnkEmail.Name = "lnkEmail"
        Me.lnkEmail.Size = New System.Drawing.Size(790, 15)
        Me.lnkEmail.TabIndex = 1
        Me.lnkEmail.TabStop = True
        Me.lnkEmail.Text = "이메일 soltezo@mail.example"
        '
        'lblQRcode
        '
        Me.lblQRcode.AutoSize = True
        Me.lblQRcode.Font = New System.Drawing.Font("Gulim", 11.25!)
        Me.lblQRcode.Location = New System.Drawing.Point(313, 21)
        Me.lblQRcode.Name = "lblQRcode"
        Me.lblQRcode.Size = New System.Drawing.Size(238, 15)
        Me.lblQRcode.TabIndex = 0
        Me.lblQRcode.Text = "카카오페이 후원 QR코드(1,000원)"
        '
        'lnkUrlCopy
        '
        Me.lnkUrlCopy.AutoSize = True
        Me.lnkUrlCopy.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkUrlCopy.Location = New System.Drawing.Point(313, 46)
        Me.lnkUrlCopy.Name = "lnkUrlCopy"
        Me.lnkUrlCopy.Size = New System.Drawing.Size(67, 15)
        Me.lnkUrlCopy.TabIndex = 1
        Me.lnkUrlCopy.TabStop = True
        Me.lnkUrlCopy.Text = "주소복사"
        '
        'lnkYoutube
        '
        Me.lnkYoutube.AutoSize = True
        Me.lnkYoutube.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkYoutube.Location = New System.Drawing.Point(18, 96)
        Me.lnkYoutube.Name = "lnkYoutube"
        Me.lnkYoutube.Size = New System.Drawing.Size(726, 15)
        Me.lnkYoutube.TabIndex = 2
        Me.lnkYoutube.TabStop = True
        Me.lnkYoutube.Text = "유튜브 채널 이동 (구독 및 좋아요 클릭.) https://video.example/channel/sample"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(313, 46)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(162, 15)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "주소복사하고 이동하기"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(313, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 15)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "카카오톡 오픈 채팅 QR 코드"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(17, 238)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(8, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1041, 358)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.pboxKakao)
        Me.TabPage1.Controls.Add(Me.lblQRcode)
        Me.TabPage1.Controls.Add(Me.lnkUrlCopy)
        Me.TabPage1.Location = New System.Drawing.Point(4, 37)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "카카오페이"
        '
        'pboxKakao
        '
        Me.pboxKakao.Location = New System.Drawing.Point(17, 21)
        Me.pboxKakao.Name = "pboxKakao"
        Me.pboxKakao.Size = New System.Drawing.Size(280, 280)
        Me.pboxKakao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxKakao.TabIndex = 15
        Me.pboxKakao.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.pboxToss)
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 37)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "토스뱅크"
        '
        'pboxToss
        '
        Me.pboxToss.Location = New System.Drawing.Point(17, 21)
        Me.pboxToss.Name = "pboxToss"
        Me.pboxToss.Size = New System.Drawing.Size(280, 280)
        Me.pboxToss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxToss.TabIndex = 25
        Me.pboxToss.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(313, 46)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(67, 15)
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "주소복사"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(313, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "토스뱅크 송금 QR 코드"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.pboxPaypal)
        Me.TabPage4.Controls.Add(Me.lblPaypal)
        Me.TabPage4.Controls.Add(Me.lnkPaypal)
        Me.TabPage4.Location = New System.Drawing.Point(4, 37)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "페이팔"
        '
        'pboxPaypal
        '
        Me.pboxPaypal.Location = New System.Drawing.Point(17, 21)
        Me.pboxPaypal.Name = "pboxPaypal"
        Me.pboxPaypal.Size = New System.Drawing.Size(280, 280)
        Me.pboxPaypal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxPaypal.TabIndex = 16
        Me.pboxPaypal.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.pboxOpenchat)
        Me.TabPage3.Controls.Add(Me.LinkLabel1)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 37)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "카카오톡 오픈채팅 참여"
        '
        'pboxOpenchat
        '
        Me.pboxOpenchat.Location = New System.Drawing.Point(17, 21)
        Me.pboxOpenchat.Name = "pboxOpenchat"
        Me.pboxOpenchat.Size = New System.Drawing.Size(280, 280)
        Me.pboxOpenchat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pboxOpenchat.TabIndex = 20
        Me.pboxOpenchat.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.lnkTossBank)
        Me.TabPage5.Controls.Add(Me.lnkKbank)
        Me.TabPage5.Controls.Add(Me.lnkWooriBank)
        Me.TabPage5.Controls.Add(Me.lnkKakaoBank)
        Me.TabPage5.Location = New System.Drawing.Point(4, 37)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "계좌번호"
        '
        'lnkTossBank
        '
        Me.lnkTossBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkTossBank.Location = New System.Drawing.Point(11, 182)
        Me.lnkTossBank.Name = "lnkTossBank"
        Me.lnkTossBank.Size = New System.Drawing.Size(766, 15)
        Me.lnkTossBank.TabIndex = 3
        Me.lnkTossBank.TabStop = True
        Me.lnkTossBank.Text = "토스뱅크 계좌번호 1000-0000-0000"
        '
        'lnkKbank
        '
        Me.lnkKbank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkKbank.Location = New System.Drawing.Point(11, 134)
        Me.lnkKbank.Name = "lnkKbank"
        Me.lnkKbank.Size = New System.Drawing.Size(766, 15)
        Me.lnkKbank.TabIndex = 2
        Me.lnkKbank.TabStop = True
        Me.lnkKbank.Text = "케이뱅크 계좌번호 100-000-000-000"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.lnkOpenFileLocation)
        Me.TabPage6.Controls.Add(Me.lnkExename)
        Me.TabPage6.Controls.Add(Me.lnkVirusTotal)
        Me.TabPage6.Controls.Add(Me.lnkMD5)
        Me.TabPage6.Controls.Add(Me.lblBuildDate)
        Me.TabPage6.Location = New System.Drawing.Point(4, 37)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "이 프로그램 정보"
        '
        'lnkExename
        '
        Me.lnkExename.AutoSize = True
        Me.lnkExename.Location = New System.Drawing.Point(29, 34)
        Me.lnkExename.Name = "lnkExename"
        Me.lnkExename.Size = New System.Drawing.Size(67, 15)
        Me.lnkExename.TabIndex = 0
        Me.lnkExename.TabStop = True
        Me.lnkExename.Text = "exename"
        '
        'lnkVirusTotal
        '
        Me.lnkVirusTotal.AutoSize = True
        Me.lnkVirusTotal.Location = New System.Drawing.Point(29, 154)
        Me.lnkVirusTotal.Name = "lnkVirusTotal"
        Me.lnkVirusTotal.Size = New System.Drawing.Size(138, 15)
        Me.lnkVirusTotal.TabIndex = 4
        Me.lnkVirusTotal.TabStop = True
        Me.lnkVirusTotal.Text = "Goto VirusTotal Site"
        '
        'lnkMD5
        '
        Me.lnkMD5.AutoSize = True
        Me.lnkMD5.Location = New System.Drawing.Point(29, 114)
        Me.lnkMD5.Name = "lnkMD5"
        Me.lnkMD5.Size = New System.Drawing.Size(34, 15)
        Me.lnkMD5.TabIndex = 2
        Me.lnkMD5.TabStop = True
        Me.lnkMD5.Text = "md5"
        '
        'lblBuildDate
        '
        Me.lblBuildDate.AutoSize = True
        Me.lblBuildDate.Location = New System.Drawing.Point(29, 74)
        Me.lblBuildDate.Name = "lblBuildDate"
        Me.lblBuildDate.Size = New System.Drawing.Size(70, 15)
        Me.lblBuildDate.TabIndex = 1
        Me.lblBuildDate.TabStop = True
        Me.lblBuildDate.Text = "build date"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Controls.Add(Me.Label3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 37)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1033, 317)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = "프로그램 제작 문의"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 261)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(271, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "메일이나 블로그에 댓글 남겨주세요."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(412, 165)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "프로세스 및 시스템관리" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폴더 및 파일관리" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "윈도우 핸들링" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "단축키, 마우스 및 키보드 제어" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "하드웨어 관리" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "귀차니즘이 발동되" & _
            "는 반복작업이나 매크로 같은 자동화 작업"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(309, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "간단한 프로그램 무료로 제작해 드립니다."
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lnkNaverblog
        '
        Me.lnkNaverblog.AutoSize = True
        Me.lnkNaverblog.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkNaverblog.Location = New System.Drawing.Point(18, 168)
        Me.lnkNaverblog.Name = "lnkNaverblog"
        Me.lnkNaverblog.Size = New System.Drawing.Size(387, 15)
        Me.lnkNaverblog.TabIndex = 4
        Me.lnkNaverblog.TabStop = True
        Me.lnkNaverblog.Text = "네이버 블로그로 이동 https://blog-one.example/sample"
        '
        'lnkTistoryblog
        '
        Me.lnkTistoryblog.AutoSize = True
        Me.lnkTistoryblog.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkTistoryblog.Location = New System.Drawing.Point(18, 132)
        Me.lnkTistoryblog.Name = "lnkTistoryblog"
        Me.lnkTistoryblog.Size = New System.Drawing.Size(371, 15)
        Me.lnkTistoryblog.TabIndex = 3
        Me.lnkTistoryblog.TabStop = True
        Me.lnkTistoryblog.Text = "티스토리 블로그로 이동 https://blog-two.example"
        '
        'lnkOpenFileLocation
        '
        Me.lnkOpenFileLocation.AutoSize = True
        Me.lnkOpenFileLocation.Location = New System.Drawing.Point(29, 194)
        Me.lnkOpenFileLocation.Name = "lnkOpenFileLocation"
        Me.lnkOpenFileLocation.Size = New System.Drawing.Size(132, 15)
        Me.lnkOpenFileLocation.TabIndex = 5
        Me.lnkOpenFileLocation.TabStop = True
        Me.lnkOpenFileLocation.Text = "Open File Location"
        '
        'doform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1074, 615)
        Me.Controls.Add(Me.lnkTistoryblog)
        Me.Controls.Add(Me.lnkNaverblog)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lnkYoutube)
        Me.Controls.Add(Me.lnkEmail)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lnkKakaoID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "doform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "form2"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.pboxKakao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pboxToss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.pboxPaypal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.pboxOpenchat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPaypal As System.Windows.Forms.Label
    Friend WithEvents lnkPaypal As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKakaoID As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKakaoBank As System.Windows.Forms.LinkLabel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lnkWooriBank As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents pboxKakao As System.Windows.Forms.PictureBox
    Friend WithEvents lblQRcode As System.Windows.Forms.Label
    Friend WithEvents lnkUrlCopy As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkYoutube As System.Windows.Forms.LinkLabel
    Friend WithEvents pboxOpenchat As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents pboxToss As System.Windows.Forms.PictureBox
    Friend WithEvents pboxPaypal As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents lnkKbank As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTossBank As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNaverblog As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTistoryblog As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents lblBuildDate As System.Windows.Forms.Label
    Friend WithEvents lnkMD5 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkVirusTotal As System.Windows.Forms.LinkLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lnkExename As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOpenFileLocation As System.Windows.Forms.LinkLabel
End Class
