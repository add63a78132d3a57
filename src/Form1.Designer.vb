<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnable = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDonation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrKeyRehook = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Text = "JallaTro"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetting, Me.mnuEnable, Me.mnuDonation, Me.mnuExit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 92)
        '
        'mnuSetting
        '
        Me.mnuSetting.Image = Global.JallaTro.My.Resources.Resources.imgSetting
        Me.mnuSetting.Name = "mnuSetting"
        Me.mnuSetting.Size = New System.Drawing.Size(180, 22)
        Me.mnuSetting.Text = "Settings"
        '
        'mnuEnable
        '
        Me.mnuEnable.Image = Global.JallaTro.My.Resources.Resources.imgCheckOn
        Me.mnuEnable.Name = "mnuEnable"
        Me.mnuEnable.Size = New System.Drawing.Size(180, 22)
        Me.mnuEnable.Text = "Enable/Disable"
        '
        'mnuDonation
        '
        Me.mnuDonation.Image = Global.JallaTro.My.Resources.Resources.imgCoin
        Me.mnuDonation.Name = "mnuDonation"
        Me.mnuDonation.Size = New System.Drawing.Size(180, 22)
        Me.mnuDonation.Text = "Donation"
        '
        'mnuExit
        '
        Me.mnuExit.Image = Global.JallaTro.My.Resources.Resources.imgExit
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(180, 22)
        Me.mnuExit.Text = "Exit"
        '
        'tmrKeyRehook
        '
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(120, 40)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "JallaTro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDonation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrKeyRehook As System.Windows.Forms.Timer
End Class
