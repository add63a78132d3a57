Public Class Form2Setting

    ''' <summary>
    ''' Form Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form2Setting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'If Current Culture is ko-KR, Set Korean UI 
        If System.Globalization.CultureInfo.CurrentCulture.Name = "ko-KR" Then
            btnAddProcess.Text = "추가하기"
            btnSaveClose.Text = "저장하고 닫기"
            Label3.Text = "더블클릭시 수동 편집, Delete 키를 누르면 선택항목 삭제"
            Label1.Text = "누르는 키"
            Label10.Text = "마우스 버튼 및 X.Y 좌표"
            Label5.Text = "키보드 훅이 풀리는 경우 다시읽기 (초)"
            dgv.Columns(0).HeaderText = "누르는 키"
            dgv.Columns(1).HeaderText = "작업 내용"
            dgv.Columns(2).HeaderText = "프로세스"
            dgv.Columns(3).HeaderText = "명령"
            dgv.Columns(4).HeaderText = "조합"
            dgv.Columns(5).HeaderText = "지연시간"
            dgv.Columns(6).HeaderText = "설명"
            rd4BlockHotkey.Text = "단축키 차단"
            Label6.Text = "사용/사용안함 변경 단축키"
            Label2.Text = "작업할 내용"
            rd5MouseClick.Text = "마우스 클릭"
            rd2AutomaticText.Text = "자동화 문구"
            rd1ReplaceKey.Text = "키 바꾸기"
            rd3StartProcess.Text = "프로그램 시작"
            Label4.Text = "프로세스 이름, * 문자는 모든 프로세스에 적용, 이름을 입력하면 그 프로세스에서만 적용" & vbCrLf & "여러 프로세스의 경우 콤마 사용가능 : cmd,notepad,wordpad"
            chkCombineKey.Text = "조합해서 동시에 누르기 (체크해제시 키를 단독으로 순서대로 누름)"
            Label7.Text = "지연시간 (밀리초)"
            Label8.Text = "프로그램 설명"
            chkClickWithoutMove.Text = "클릭시 마우스 커서 옮기지 않기"
        End If

        Dim arow As String()


        dgv.Rows.Clear()


        chkClickWithoutMove.Checked = Form1.cfgClickWithoutMove

        For Each arow In Form1.cfgArray
            dgv.Rows.Add(arow)
        Next

        nmReloadTimer.Value = Form1.ReloadTimer
        txtToggleKey.Text = Form1.ToggleKey
        ' No row starts selected, so Delete does nothing until a row is picked.
        dgv.ClearSelection()

    End Sub

    ''' <summary>
    ''' Add Process Button (SetDefault Process * and Check Error)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAddProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProcess.Click

        If txtProcess.Text = "" Then
            txtProcess.Text = "*"
        End If

        If txtProcess.Text.Length = 0 Then

            MsgBox("Nothing..")
            Exit Sub

        End If

        ' Block and mouse-click rules need no replacement text; every other operation does.
        If (rd4BlockHotkey.Checked Or rd5MouseClick.Checked) = False Then

            If txtReplaceKey.Text.Length = 0 Then
                MsgBox("Nothing..")
                Exit Sub
            End If

        End If

        If rd3StartProcess.Checked = True Then

            ' A Start Program target may be a file or a folder, and it must exist when the rule is
            ' added.
            If System.IO.File.Exists(txtReplaceKey.Text) = False And System.IO.Directory.Exists(txtReplaceKey.Text) = False Then
                MsgBox("File or Directory not exists.")
                Exit Sub
            End If

        End If


        Dim OpName As String = ""
        ' The first checked option wins, and Replace Key falls through to "Key".
        Select Case True

            Case rd2AutomaticText.Checked
                OpName = "String"

            Case rd3StartProcess.Checked
                OpName = "Run"

            Case rd4BlockHotkey.Checked
                OpName = "Block"

            Case rd5MouseClick.Checked
                OpName = ComboBox1.Text

            Case Else
                OpName = "Key"

        End Select

        If rd5MouseClick.Checked = True Then
            ' Mouse-click rules put the coordinates in the operation column as "X.Y" and the
            ' button name in the option column; X=120, Y=45 gives "120.45".
            dgv.Rows.Add(txtPressKey.Text, nmMouseX.Value & "." & nmMouseY.Value, txtProcess.Text, OpName, chkCombineKey.Checked, nmInterval.Value, txtComment.Text)
        ElseIf rd2AutomaticText.Checked = True Then
            ' Each rule is saved as one file line, so line breaks in typed text are stored as "||"
            ' to keep the rule on a single line.
            dgv.Rows.Add(txtPressKey.Text, String.Join("||", txtReplaceKey.Lines), txtProcess.Text, OpName, chkCombineKey.Checked, nmInterval.Value, txtComment.Text)
        Else
            dgv.Rows.Add(txtPressKey.Text, txtReplaceKey.Text, txtProcess.Text, OpName, chkCombineKey.Checked, nmInterval.Value, txtComment.Text)
        End If

    End Sub


    ''' <summary>
    ''' Save and Close Button Save Current DataGridView to File.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveClose.Click


        Try

            Dim sw As System.IO.StreamWriter

            ' False overwrites the whole config file rather than appending to it.
            sw = My.Computer.FileSystem.OpenTextFileWriter(Form1.inipath, False)

            Dim alist As List(Of String)
            Dim array() As String

            ' The shared rule list is rebuilt from the grid, so rows deleted here are also dropped
            ' from the running rules.
            Form1.cfgArray.Clear()


            alist = New List(Of String)

            For i As Integer = 0 To dgv.Rows.Count - 1
                alist.Clear()
                For y As Integer = 0 To dgv.Columns.Count - 1

                    alist.Add(CStr(dgv.Rows(i).Cells(y).Value))

                Next
                array = alist.ToArray()

                Form1.cfgArray.Add(array)


                ' Fields are joined with "//" in grid column order, giving seven fields per rule
                ' line. "%" and "/" inside a field are written as "%25" and "%2F", so a web address
                ' or any other "//" in a field cannot split the line into more fields.
                sw.WriteLine(String.Join("//", alist.Select(Function(f) Replace(Replace(f, "%", "%25"), "/", "%2F"))))
            Next

            ' Blank lines end the rule block before the key:value settings.
            sw.WriteLine("")
            sw.WriteLine("")
            sw.WriteLine("")

            Form1.ReloadTimer = Convert.ToInt32(nmReloadTimer.Value)
            ' The timer takes milliseconds, so 60 seconds becomes 60000; the upper limit of 10000
            ' seconds still fits in Int32.
            Form1.tmrKeyRehook.Interval = Convert.ToInt32(nmReloadTimer.Value * 1000)
            ' Turning the timer off and on restarts the count, so the new interval runs from the
            ' moment of saving.
            Form1.tmrKeyRehook.Enabled = False
            Form1.tmrKeyRehook.Enabled = True

            sw.WriteLine("ReloadTimer:" & Form1.ReloadTimer)

            Form1.ToggleKey = txtToggleKey.Text
            sw.WriteLine("ToggleKey:" & Form1.ToggleKey)
            ' These settings are not edited on this form and are written back unchanged so saving
            ' keeps them.
            sw.WriteLine("KanaModeDisable:" & Form1.KanaModeDisable)
            sw.WriteLine("HanjaModeDisable:" & Form1.HanjaModeDisable)
            sw.WriteLine("ConsoleWindow:" & Form1.ConsoleWindow)
            sw.WriteLine("ClickWithoutMove:" & chkClickWithoutMove.Checked)
            Form1.cfgClickWithoutMove = chkClickWithoutMove.Checked


            sw.Close()

            Me.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' When Dgv KeyDown event Check that "Delete" key is pressed. and Delete selected row.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv.KeyDown
        If e.KeyCode = Keys.Delete Then

            Try
                Dim selectedrow As Integer
                ' MultiSelect is off, so at most one row can be selected.
                If dgv.SelectedRows.Count = 1 Then

                    selectedrow = dgv.SelectedRows(0).Index
                    dgv.Rows.RemoveAt(selectedrow)
                    ' Clearing the selection after a removal means each further delete needs a new
                    ' row choice.
                    dgv.ClearSelection()
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' When Dgv DoubleClick showFrmManual(Manual Edit Form)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv.MouseDoubleClick
        Try
            FrmManual.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' select Operation Replace Key, set Clear txtReplaceKey and ReadOnly status.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rd1ReplaceKey_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd1ReplaceKey.CheckedChanged
        If rd1ReplaceKey.Checked Then
            txtReplaceKey.ReadOnly = True
        Else
            txtReplaceKey.ReadOnly = False
        End If
        ' Both the radio button being unchecked and the one being checked raise this event, so any
        ' switch of operation clears the text.
        txtReplaceKey.Text = ""
    End Sub

    ''' <summary>
    ''' select Operation Automatic Text, set Clear txtReplaceKey and ReadOnly status.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rd2AutomaticText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd2AutomaticText.CheckedChanged
        If rd2AutomaticText.Checked Then
            txtReplaceKey.ReadOnly = False
        Else
            txtReplaceKey.ReadOnly = True
        End If
        txtReplaceKey.Text = ""
    End Sub

    ''' <summary>
    ''' select Operation Start Program, set Clear txtReplaceKey and ReadOnly status.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rd3StartProcess_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd3StartProcess.CheckedChanged
        If rd3StartProcess.Checked = True Then
            txtReplaceKey.ReadOnly = False
        Else
            txtReplaceKey.ReadOnly = True
        End If
        txtReplaceKey.Text = ""
    End Sub
End Class
