<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2Setting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2Setting))
        Me.txtPressKey = New System.Windows.Forms.TextBox()
        Me.txtReplaceKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProcess = New System.Windows.Forms.TextBox()
        Me.btnAddProcess = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSaveClose = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nmReloadTimer = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtToggleKey = New System.Windows.Forms.TextBox()
        Me.rd1ReplaceKey = New System.Windows.Forms.RadioButton()
        Me.rd2AutomaticText = New System.Windows.Forms.RadioButton()
        Me.rd3StartProcess = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkCombineKey = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nmInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.rd4BlockHotkey = New System.Windows.Forms.RadioButton()
        Me.rd5MouseClick = New System.Windows.Forms.RadioButton()
        Me.nmMouseX = New System.Windows.Forms.NumericUpDown()
        Me.nmMouseY = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkClickWithoutMove = New System.Windows.Forms.CheckBox()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmReloadTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMouseX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMouseY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPressKey
        '
        Me.txtPressKey.BackColor = System.Drawing.Color.White
        Me.txtPressKey.Location = New System.Drawing.Point(13, 36)
        Me.txtPressKey.Name = "txtPressKey"
        Me.txtPressKey.ReadOnly = True
        Me.txtPressKey.Size = New System.Drawing.Size(905, 21)
        Me.txtPressKey.TabIndex = 1
        '
        'txtReplaceKey
        '
        Me.txtReplaceKey.BackColor = System.Drawing.Color.White
        Me.txtReplaceKey.Location = New System.Drawing.Point(13, 91)
        Me.txtReplaceKey.Multiline = True
        Me.txtReplaceKey.Name = "txtReplaceKey"
        Me.txtReplaceKey.ReadOnly = True
        Me.txtReplaceKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReplaceKey.Size = New System.Drawing.Size(905, 61)
        Me.txtReplaceKey.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Press Key"
        '
        'txtProcess
        '
        Me.txtProcess.Location = New System.Drawing.Point(13, 198)
        Me.txtProcess.Name = "txtProcess"
        Me.txtProcess.Size = New System.Drawing.Size(401, 21)
        Me.txtProcess.TabIndex = 10
        Me.txtProcess.Text = "*"
        '
        'btnAddProcess
        '
        Me.btnAddProcess.Location = New System.Drawing.Point(13, 281)
        Me.btnAddProcess.Name = "btnAddProcess"
        Me.btnAddProcess.Size = New System.Drawing.Size(905, 23)
        Me.btnAddProcess.TabIndex = 20
        Me.btnAddProcess.Text = "Add"
        Me.btnAddProcess.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 319)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 12)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Press Delete key to Remove Selected Item, DoubleClick to Edit"
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.BackgroundColor = System.Drawing.Color.White
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.dgv.GridColor = System.Drawing.SystemColors.Control
        Me.dgv.Location = New System.Drawing.Point(13, 341)
        Me.dgv.MultiSelect = False
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersVisible = False
        Me.dgv.RowTemplate.Height = 24
        Me.dgv.RowTemplate.ReadOnly = True
        Me.dgv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv.ShowCellToolTips = False
        Me.dgv.Size = New System.Drawing.Size(904, 231)
        Me.dgv.TabIndex = 22
        '
        'Column1
        '
        Me.Column1.HeaderText = "PressKey"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 180
        '
        'Column2
        '
        Me.Column2.HeaderText = "Operation"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 250
        '
        'Column3
        '
        Me.Column3.HeaderText = "Processes"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Option"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Combine"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 70
        '
        'Column6
        '
        Me.Column6.HeaderText = "Interval"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "Comment"
        Me.Column7.Name = "Column7"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Location = New System.Drawing.Point(13, 614)
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(904, 23)
        Me.btnSaveClose.TabIndex = 27
        Me.btnSaveClose.Text = "Save and Close"
        Me.btnSaveClose.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(372, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Process name, * means All Processes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multiple Process example(with comma) : notepad,wo" & _
    "rdpad,cmd"
        '
        'nmReloadTimer
        '
        Me.nmReloadTimer.Location = New System.Drawing.Point(243, 582)
        Me.nmReloadTimer.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmReloadTimer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmReloadTimer.Name = "nmReloadTimer"
        Me.nmReloadTimer.Size = New System.Drawing.Size(58, 21)
        Me.nmReloadTimer.TabIndex = 24
        Me.nmReloadTimer.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 586)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(228, 12)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Reload Keyboard Hook Timer (Second)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(324, 586)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 12)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Enable/Disable Toggle Key"
        '
        'txtToggleKey
        '
        Me.txtToggleKey.Location = New System.Drawing.Point(509, 582)
        Me.txtToggleKey.Name = "txtToggleKey"
        Me.txtToggleKey.Size = New System.Drawing.Size(408, 21)
        Me.txtToggleKey.TabIndex = 26
        '
        'rd1ReplaceKey
        '
        Me.rd1ReplaceKey.AutoSize = True
        Me.rd1ReplaceKey.Checked = True
        Me.rd1ReplaceKey.Location = New System.Drawing.Point(105, 69)
        Me.rd1ReplaceKey.Name = "rd1ReplaceKey"
        Me.rd1ReplaceKey.Size = New System.Drawing.Size(95, 16)
        Me.rd1ReplaceKey.TabIndex = 3
        Me.rd1ReplaceKey.TabStop = True
        Me.rd1ReplaceKey.Text = "Replace Key"
        Me.rd1ReplaceKey.UseVisualStyleBackColor = True
        '
        'rd2AutomaticText
        '
        Me.rd2AutomaticText.AutoSize = True
        Me.rd2AutomaticText.Location = New System.Drawing.Point(223, 69)
        Me.rd2AutomaticText.Name = "rd2AutomaticText"
        Me.rd2AutomaticText.Size = New System.Drawing.Size(108, 16)
        Me.rd2AutomaticText.TabIndex = 4
        Me.rd2AutomaticText.Text = "Automatic Text"
        Me.rd2AutomaticText.UseVisualStyleBackColor = True
        '
        'rd3StartProcess
        '
        Me.rd3StartProcess.AutoSize = True
        Me.rd3StartProcess.Location = New System.Drawing.Point(358, 69)
        Me.rd3StartProcess.Name = "rd3StartProcess"
        Me.rd3StartProcess.Size = New System.Drawing.Size(100, 16)
        Me.rd3StartProcess.TabIndex = 5
        Me.rd3StartProcess.Text = "Start Program"
        Me.rd3StartProcess.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Operation"
        '
        'chkCombineKey
        '
        Me.chkCombineKey.AutoSize = True
        Me.chkCombineKey.Checked = True
        Me.chkCombineKey.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCombineKey.Location = New System.Drawing.Point(15, 228)
        Me.chkCombineKey.Name = "chkCombineKey"
        Me.chkCombineKey.Size = New System.Drawing.Size(300, 16)
        Me.chkCombineKey.TabIndex = 15
        Me.chkCombineKey.Text = "CombineKey (Uncheck : Press keys each other)"
        Me.chkCombineKey.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Interval (MiliSec)"
        '
        'nmInterval
        '
        Me.nmInterval.Location = New System.Drawing.Point(152, 249)
        Me.nmInterval.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.nmInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmInterval.Name = "nmInterval"
        Me.nmInterval.Size = New System.Drawing.Size(58, 21)
        Me.nmInterval.TabIndex = 17
        Me.nmInterval.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(467, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Comment"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(626, 243)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(291, 21)
        Me.txtComment.TabIndex = 19
        '
        'rd4BlockHotkey
        '
        Me.rd4BlockHotkey.AutoSize = True
        Me.rd4BlockHotkey.Location = New System.Drawing.Point(498, 67)
        Me.rd4BlockHotkey.Name = "rd4BlockHotkey"
        Me.rd4BlockHotkey.Size = New System.Drawing.Size(96, 16)
        Me.rd4BlockHotkey.TabIndex = 6
        Me.rd4BlockHotkey.TabStop = True
        Me.rd4BlockHotkey.Text = "Block Hotkey"
        Me.rd4BlockHotkey.UseVisualStyleBackColor = True
        '
        'rd5MouseClick
        '
        Me.rd5MouseClick.AutoSize = True
        Me.rd5MouseClick.Location = New System.Drawing.Point(626, 69)
        Me.rd5MouseClick.Name = "rd5MouseClick"
        Me.rd5MouseClick.Size = New System.Drawing.Size(90, 16)
        Me.rd5MouseClick.TabIndex = 7
        Me.rd5MouseClick.TabStop = True
        Me.rd5MouseClick.Text = "MouseClick"
        Me.rd5MouseClick.UseVisualStyleBackColor = True
        '
        'nmMouseX
        '
        Me.nmMouseX.Location = New System.Drawing.Point(795, 180)
        Me.nmMouseX.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmMouseX.Name = "nmMouseX"
        Me.nmMouseX.Size = New System.Drawing.Size(55, 21)
        Me.nmMouseX.TabIndex = 13
        '
        'nmMouseY
        '
        Me.nmMouseY.Location = New System.Drawing.Point(860, 180)
        Me.nmMouseY.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmMouseY.Name = "nmMouseY"
        Me.nmMouseY.Size = New System.Drawing.Size(55, 21)
        Me.nmMouseY.TabIndex = 14
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"LClick", "RClick", "MClick", "WheelUp", "WheelDown"})
        Me.ComboBox1.Location = New System.Drawing.Point(626, 182)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(151, 20)
        Me.ComboBox1.TabIndex = 12
        Me.ComboBox1.Text = "LClick"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(467, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 12)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Mouse Button . X . Y"
        '
        'chkClickWithoutMove
        '
        Me.chkClickWithoutMove.AutoSize = True
        Me.chkClickWithoutMove.Location = New System.Drawing.Point(626, 215)
        Me.chkClickWithoutMove.Name = "chkClickWithoutMove"
        Me.chkClickWithoutMove.Size = New System.Drawing.Size(131, 16)
        Me.chkClickWithoutMove.TabIndex = 28
        Me.chkClickWithoutMove.Text = "Click without Move"
        Me.chkClickWithoutMove.UseVisualStyleBackColor = True
        '
        'Form2Setting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(929, 651)
        Me.Controls.Add(Me.chkClickWithoutMove)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.nmMouseY)
        Me.Controls.Add(Me.nmMouseX)
        Me.Controls.Add(Me.rd5MouseClick)
        Me.Controls.Add(Me.rd4BlockHotkey)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.nmInterval)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.chkCombineKey)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rd3StartProcess)
        Me.Controls.Add(Me.rd2AutomaticText)
        Me.Controls.Add(Me.rd1ReplaceKey)
        Me.Controls.Add(Me.txtToggleKey)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.nmReloadTimer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSaveClose)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPressKey)
        Me.Controls.Add(Me.txtReplaceKey)
        Me.Controls.Add(Me.btnAddProcess)
        Me.Controls.Add(Me.txtProcess)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2Setting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JallaTro"
        Me.TopMost = True
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmReloadTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMouseX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMouseY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPressKey As System.Windows.Forms.TextBox
    Friend WithEvents txtReplaceKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProcess As System.Windows.Forms.TextBox
    Friend WithEvents btnAddProcess As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nmReloadTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtToggleKey As System.Windows.Forms.TextBox
    Friend WithEvents rd1ReplaceKey As System.Windows.Forms.RadioButton
    Friend WithEvents rd2AutomaticText As System.Windows.Forms.RadioButton
    Friend WithEvents rd3StartProcess As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkCombineKey As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nmInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rd4BlockHotkey As System.Windows.Forms.RadioButton
    Friend WithEvents rd5MouseClick As System.Windows.Forms.RadioButton
    Friend WithEvents nmMouseX As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmMouseY As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkClickWithoutMove As System.Windows.Forms.CheckBox
End Class
