<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIselector
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Uinc = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Udebt = New System.Windows.Forms.Label()
        Me.debtMess = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Name = "Chart1"
        Series1.Name = "storage"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Uinc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Udebt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 30)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Vehicles:"
        '
        'Uinc
        '
        Me.Uinc.AutoSize = True
        Me.Uinc.Location = New System.Drawing.Point(70, 8)
        Me.Uinc.Name = "Uinc"
        Me.Uinc.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Debt:"
        '
        'Udebt
        '
        Me.Udebt.AutoSize = True
        Me.Udebt.Location = New System.Drawing.Point(200, 8)
        Me.Udebt.Name = "Udebt"
        Me.Udebt.Text = "0"
        '
        'debtMess
        '
        Me.debtMess.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.debtMess.ForeColor = System.Drawing.Color.Orange
        Me.debtMess.Name = "debtMess"
        Me.debtMess.Size = New System.Drawing.Size(500, 30)
        Me.debtMess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.debtMess.Visible = False
        '
        'UIselector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.debtMess)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UIselector"
        Me.Size = New System.Drawing.Size(500, 400)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Uinc As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Udebt As Label
    Friend WithEvents debtMess As Label
End Class
