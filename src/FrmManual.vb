' Edits one row of the settings grid. On load it copies the seven cells of the grid's first
' selected row into its text boxes, combo boxes and interval control. The button writes them back
' in the same column order and closes the form. When the current culture is Korean, the labels get
' Korean text. Right-clicking the hotkey box copies its text to the clipboard.
Imports System.Globalization

Public Class FrmManual
    Private Sub FrmManual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '-----------------------------------------------------------------------
        ' 디자인 가져오기 //// 
        '-----------------------------------------------------------------------
        If CultureInfo.CurrentCulture.Name = "ko-KR" Then
            Label1.Text = "누르는 키"
            Label2.Text = "작업할 내용, 키변경, 자동화 문구, 프로그램 시작"
            Label3.Text = "프로세스 이름"
            Label4.Text = "명령 (Key : 키바꾸기, String : 자동화 문구, Run : 프로그램 시작)"
            Label5.Text = "조합해서 누르기"
            Label6.Text = "지연시간"
            Button1.Text = "수정 완료"
            Label7.Text = "프로그램 설명"
            Label8.Text = "* 단축키 문자열 보기, 마우스 우클릭시 클립보드로 복사"
        End If

        ' If no row is selected, SelectedRows(0) throws and the empty Catch leaves the controls as
        ' designed. A failure at any cell stops the copy there, so later controls stay unset.
        Try
            TextBox1.Text = Form2Setting.dgv.SelectedRows(0).Cells(0).Value
            TextBox2.Text = Form2Setting.dgv.SelectedRows(0).Cells(1).Value
            TextBox3.Text = Form2Setting.dgv.SelectedRows(0).Cells(2).Value
            ComboBox1.Text = Form2Setting.dgv.SelectedRows(0).Cells(3).Value
            ComboBox2.Text = Form2Setting.dgv.SelectedRows(0).Cells(4).Value
            ' The cell value is converted to Decimal, and a value outside the control's
            ' Minimum–Maximum range throws, which skips cell 6.
            nmInterval.Value = Form2Setting.dgv.SelectedRows(0).Cells(5).Value
            TextBox4.Text = Form2Setting.dgv.SelectedRows(0).Cells(6).Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Cell indexes must match those read on load, so cell 0 goes back from TextBox1 and
            ' cell 6 from TextBox4. If any write throws, Me.Close is skipped and the form stays
            ' open.
            Form2Setting.dgv.SelectedRows(0).Cells(0).Value = TextBox1.Text
            Form2Setting.dgv.SelectedRows(0).Cells(1).Value = TextBox2.Text
            Form2Setting.dgv.SelectedRows(0).Cells(2).Value = TextBox3.Text
            Form2Setting.dgv.SelectedRows(0).Cells(3).Value = ComboBox1.Text
            Form2Setting.dgv.SelectedRows(0).Cells(4).Value = ComboBox2.Text
            Form2Setting.dgv.SelectedRows(0).Cells(5).Value = nmInterval.Value
            Form2Setting.dgv.SelectedRows(0).Cells(6).Value = TextBox4.Text
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' 단축키 문자열 복사하기
    '-----------------------------------------------------------------------
    Private Sub txtHotKey_MouseUp(sender As Object, e As MouseEventArgs) Handles txtHotKey.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Try
                ' Clipboard.SetText rejects an empty string, so empty text is skipped, and
                ' clipboard errors are swallowed.
                If txtHotKey.Text.Length > 0 Then
                    Clipboard.SetText(txtHotKey.Text)
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
