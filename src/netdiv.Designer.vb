<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class netdiv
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Nip = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Nuser = New System.Windows.Forms.TextBox()
        Me.Nhint = New System.Windows.Forms.Label()
        Me.Nsave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Network address"
        '
        'Nip
        '
        Me.Nip.Location = New System.Drawing.Point(140, 20)
        Me.Nip.Name = "Nip"
        Me.Nip.Size = New System.Drawing.Size(220, 20)
        Me.Nip.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Windows user there"
        '
        'Nuser
        '
        Me.Nuser.Location = New System.Drawing.Point(140, 50)
        Me.Nuser.Name = "Nuser"
        Me.Nuser.Size = New System.Drawing.Size(220, 20)
        Me.Nuser.TabIndex = 1
        '
        'Nhint
        '
        Me.Nhint.Location = New System.Drawing.Point(20, 80)
        Me.Nhint.Name = "Nhint"
        Me.Nhint.Size = New System.Drawing.Size(340, 30)
        Me.Nhint.Text = "The address ends with a backslash, e.g. \\GAME-PC\C$\"
        '
        'Nsave
        '
        Me.Nsave.Location = New System.Drawing.Point(260, 115)
        Me.Nsave.Name = "Nsave"
        Me.Nsave.Size = New System.Drawing.Size(100, 28)
        Me.Nsave.TabIndex = 2
        Me.Nsave.Text = "Save"
        '
        'netdiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 160)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Nip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Nuser)
        Me.Controls.Add(Me.Nhint)
        Me.Controls.Add(Me.Nsave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "netdiv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Other location"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Nip As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Nuser As TextBox
    Friend WithEvents Nhint As Label
    Friend WithEvents Nsave As Button
End Class
