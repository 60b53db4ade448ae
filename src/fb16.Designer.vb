<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fb16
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Status_i = New System.Windows.Forms.Label()
        Me.fbStatus = New System.Windows.Forms.Panel()
        Me.Mbarspanel = New System.Windows.Forms.Panel()
        Me.Minfo = New System.Windows.Forms.Label()
        Me.Sinfo = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Vbox = New System.Windows.Forms.Panel()
        Me.Animals1 = New Global.FarmingBank.Animals()
        Me.Bales1 = New Global.FarmingBank.Bales()
        Me.Lsvisual = New System.Windows.Forms.Panel()
        Me.UIselector1 = New Global.FarmingBank.UIselector()
        Me.bigSync = New System.Windows.Forms.Timer(Me.components)
        Me.mailsync = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Mbarspanel.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Vbox.SuspendLayout()
        Me.Lsvisual.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Status_i)
        Me.Panel1.Controls.Add(Me.fbStatus)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(900, 40)
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 34)
        Me.Button1.Text = "Savegames"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Status_i
        '
        Me.Status_i.AutoSize = True
        Me.Status_i.ForeColor = System.Drawing.Color.White
        Me.Status_i.Location = New System.Drawing.Point(150, 13)
        Me.Status_i.Name = "Status_i"
        Me.Status_i.Text = "Nothing active"
        '
        'fbStatus
        '
        Me.fbStatus.Location = New System.Drawing.Point(128, 14)
        Me.fbStatus.Name = "fbStatus"
        Me.fbStatus.Size = New System.Drawing.Size(12, 12)
        '
        'Mbarspanel
        '
        Me.Mbarspanel.Controls.Add(Me.Minfo)
        Me.Mbarspanel.Controls.Add(Me.Sinfo)
        Me.Mbarspanel.Controls.Add(Me.Button4)
        Me.Mbarspanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Mbarspanel.Name = "Mbarspanel"
        Me.Mbarspanel.Padding = New System.Windows.Forms.Padding(3)
        Me.Mbarspanel.Size = New System.Drawing.Size(900, 40)
        Me.Mbarspanel.Visible = False
        '
        'Minfo
        '
        Me.Minfo.AutoSize = True
        Me.Minfo.ForeColor = System.Drawing.Color.White
        Me.Minfo.Location = New System.Drawing.Point(10, 13)
        Me.Minfo.Name = "Minfo"
        Me.Minfo.Text = "[map]"
        '
        'Sinfo
        '
        Me.Sinfo.AutoSize = True
        Me.Sinfo.ForeColor = System.Drawing.Color.White
        Me.Sinfo.Location = New System.Drawing.Point(250, 13)
        Me.Sinfo.Name = "Sinfo"
        Me.Sinfo.Text = "[slot]"
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(200, 34)
        Me.Button4.Text = "0"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel7.Size = New System.Drawing.Size(900, 40)
        Me.Panel7.Visible = False
        '
        'Button10
        '
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 34)
        Me.Button10.Text = "Stop session"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Enabled = False
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 34)
        Me.Button3.Text = "Sync now"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Enabled = False
        '
        'Vbox
        '
        Me.Vbox.Controls.Add(Me.Bales1)
        Me.Vbox.Controls.Add(Me.Animals1)
        Me.Vbox.Dock = System.Windows.Forms.DockStyle.Right
        Me.Vbox.Name = "Vbox"
        Me.Vbox.Padding = New System.Windows.Forms.Padding(3)
        Me.Vbox.Size = New System.Drawing.Size(360, 400)
        Me.Vbox.Visible = False
        '
        'Animals1
        '
        Me.Animals1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Animals1.Name = "Animals1"
        '
        'Bales1
        '
        Me.Bales1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bales1.Name = "Bales1"
        '
        'Lsvisual
        '
        Me.Lsvisual.Controls.Add(Me.UIselector1)
        Me.Lsvisual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lsvisual.Name = "Lsvisual"
        Me.Lsvisual.Padding = New System.Windows.Forms.Padding(3)
        Me.Lsvisual.Size = New System.Drawing.Size(540, 400)
        Me.Lsvisual.Visible = False
        '
        'UIselector1
        '
        Me.UIselector1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UIselector1.Name = "UIselector1"
        Me.UIselector1.Visible = False
        '
        'bigSync
        '
        Me.bigSync.Interval = 5000
        '
        'fb16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.ForeColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Lsvisual)
        Me.Controls.Add(Me.Vbox)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Mbarspanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fb16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Farming Bank 16"
        Me.Panel1.ResumeLayout(False)
        Me.Mbarspanel.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Vbox.ResumeLayout(False)
        Me.Lsvisual.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Status_i As Label
    Friend WithEvents fbStatus As Panel
    Friend WithEvents Mbarspanel As Panel
    Friend WithEvents Minfo As Label
    Friend WithEvents Sinfo As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button10 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Vbox As Panel
    Friend WithEvents Animals1 As Animals
    Friend WithEvents Bales1 As Bales
    Friend WithEvents Lsvisual As Panel
    Friend WithEvents UIselector1 As UIselector
    Friend WithEvents bigSync As Timer
    Friend WithEvents mailsync As Timer
End Class
