<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_form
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
        Me.Lgn_pagecontrol = New System.Windows.Forms.TabControl()
        Me.LoginPage = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lpass = New System.Windows.Forms.TextBox()
        Me.Lbutton = New System.Windows.Forms.Button()
        Me.RegisterPage = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Rname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rpass = New System.Windows.Forms.TextBox()
        Me.Rbutton = New System.Windows.Forms.Button()
        Me.Lgn_pagecontrol.SuspendLayout()
        Me.LoginPage.SuspendLayout()
        Me.RegisterPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lgn_pagecontrol
        '
        Me.Lgn_pagecontrol.Controls.Add(Me.LoginPage)
        Me.Lgn_pagecontrol.Controls.Add(Me.RegisterPage)
        Me.Lgn_pagecontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lgn_pagecontrol.Name = "Lgn_pagecontrol"
        Me.Lgn_pagecontrol.SelectedIndex = 0
        Me.Lgn_pagecontrol.TabIndex = 0
        '
        'LoginPage
        '
        Me.LoginPage.Controls.Add(Me.Label1)
        Me.LoginPage.Controls.Add(Me.Lname)
        Me.LoginPage.Controls.Add(Me.Label2)
        Me.LoginPage.Controls.Add(Me.Lpass)
        Me.LoginPage.Controls.Add(Me.Lbutton)
        Me.LoginPage.Name = "LoginPage"
        Me.LoginPage.Text = "Login"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Name"
        '
        'Lname
        '
        Me.Lname.Location = New System.Drawing.Point(100, 20)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(180, 20)
        Me.Lname.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Password"
        '
        'Lpass
        '
        Me.Lpass.Location = New System.Drawing.Point(100, 50)
        Me.Lpass.Name = "Lpass"
        Me.Lpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Lpass.Size = New System.Drawing.Size(180, 20)
        Me.Lpass.TabIndex = 1
        '
        'Lbutton
        '
        Me.Lbutton.Location = New System.Drawing.Point(180, 85)
        Me.Lbutton.Name = "Lbutton"
        Me.Lbutton.Size = New System.Drawing.Size(100, 28)
        Me.Lbutton.TabIndex = 2
        Me.Lbutton.Text = "Login"
        '
        'RegisterPage
        '
        Me.RegisterPage.Controls.Add(Me.Label3)
        Me.RegisterPage.Controls.Add(Me.Rname)
        Me.RegisterPage.Controls.Add(Me.Label4)
        Me.RegisterPage.Controls.Add(Me.Rpass)
        Me.RegisterPage.Controls.Add(Me.Rbutton)
        Me.RegisterPage.Name = "RegisterPage"
        Me.RegisterPage.Text = "Register"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Name"
        '
        'Rname
        '
        Me.Rname.Location = New System.Drawing.Point(100, 20)
        Me.Rname.Name = "Rname"
        Me.Rname.Size = New System.Drawing.Size(180, 20)
        Me.Rname.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Password"
        '
        'Rpass
        '
        Me.Rpass.Location = New System.Drawing.Point(100, 50)
        Me.Rpass.Name = "Rpass"
        Me.Rpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Rpass.Size = New System.Drawing.Size(180, 20)
        Me.Rpass.TabIndex = 1
        '
        'Rbutton
        '
        Me.Rbutton.Location = New System.Drawing.Point(180, 85)
        Me.Rbutton.Name = "Rbutton"
        Me.Rbutton.Size = New System.Drawing.Size(100, 28)
        Me.Rbutton.TabIndex = 2
        Me.Rbutton.Text = "Register"
        '
        'Login_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 160)
        Me.Controls.Add(Me.Lgn_pagecontrol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Login_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Farming Bank 16 - Login"
        Me.Lgn_pagecontrol.ResumeLayout(False)
        Me.LoginPage.ResumeLayout(False)
        Me.LoginPage.PerformLayout()
        Me.RegisterPage.ResumeLayout(False)
        Me.RegisterPage.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Lgn_pagecontrol As TabControl
    Friend WithEvents LoginPage As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents Lname As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Lpass As TextBox
    Friend WithEvents Lbutton As Button
    Friend WithEvents RegisterPage As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents Rname As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Rpass As TextBox
    Friend WithEvents Rbutton As Button
End Class
