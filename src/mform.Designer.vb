<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mform))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MFtitle = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Mhlabel = New System.Windows.Forms.Label()
        Me.Msummary = New System.Windows.Forms.RichTextBox()
        Me.MpData = New System.Windows.Forms.DataGridView()
        Me.slotnr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.map = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.money = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.start = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.MFtitle)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel1.Size = New System.Drawing.Size(488, 40)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox2.Location = New System.Drawing.Point(432, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 38)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'MFtitle
        '
        Me.MFtitle.BackColor = System.Drawing.Color.Transparent
        Me.MFtitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.MFtitle.Enabled = False
        Me.MFtitle.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFtitle.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.MFtitle.Location = New System.Drawing.Point(1, 1)
        Me.MFtitle.Name = "MFtitle"
        Me.MFtitle.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.MFtitle.Size = New System.Drawing.Size(256, 38)
        Me.MFtitle.TabIndex = 1
        Me.MFtitle.Text = "[formTitle]"
        Me.MFtitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(446, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 38)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Mhlabel
        '
        Me.Mhlabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Mhlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mhlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Mhlabel.Location = New System.Drawing.Point(10, 0)
        Me.Mhlabel.Name = "Mhlabel"
        Me.Mhlabel.Size = New System.Drawing.Size(468, 36)
        Me.Mhlabel.TabIndex = 3
        Me.Mhlabel.Text = "[HeaderLabel]"
        Me.Mhlabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Msummary
        '
        Me.Msummary.BackColor = System.Drawing.Color.Black
        Me.Msummary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Msummary.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Msummary.Dock = System.Windows.Forms.DockStyle.Top
        Me.Msummary.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Msummary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Msummary.Location = New System.Drawing.Point(10, 36)
        Me.Msummary.Name = "Msummary"
        Me.Msummary.ReadOnly = True
        Me.Msummary.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Msummary.Size = New System.Drawing.Size(468, 54)
        Me.Msummary.TabIndex = 5
        Me.Msummary.Text = "[DescriptionLabel]"
        '
        'MpData
        '
        Me.MpData.AllowUserToAddRows = False
        Me.MpData.AllowUserToDeleteRows = False
        Me.MpData.AllowUserToResizeColumns = False
        Me.MpData.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.DeepSkyBlue
        Me.MpData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.MpData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MpData.BackgroundColor = System.Drawing.Color.Black
        Me.MpData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MpData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.MpData.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.MpData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MpData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.MpData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MpData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.slotnr, Me.map, Me.money, Me.start})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.DeepSkyBlue
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MpData.DefaultCellStyle = DataGridViewCellStyle9
        Me.MpData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MpData.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.MpData.EnableHeadersVisualStyles = False
        Me.MpData.GridColor = System.Drawing.Color.White
        Me.MpData.Location = New System.Drawing.Point(10, 90)
        Me.MpData.MultiSelect = False
        Me.MpData.Name = "MpData"
        Me.MpData.ReadOnly = True
        Me.MpData.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MpData.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.MpData.RowHeadersVisible = False
        Me.MpData.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MpData.RowTemplate.ErrorText = "Row failure profile select"
        Me.MpData.RowTemplate.ReadOnly = True
        Me.MpData.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MpData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MpData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MpData.ShowCellErrors = False
        Me.MpData.ShowEditingIcon = False
        Me.MpData.ShowRowErrors = False
        Me.MpData.Size = New System.Drawing.Size(468, 118)
        Me.MpData.TabIndex = 0
        Me.MpData.Visible = False
        '
        'slotnr
        '
        Me.slotnr.HeaderText = "Slot (Savegame)"
        Me.slotnr.Name = "slotnr"
        Me.slotnr.ReadOnly = True
        Me.slotnr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'map
        '
        Me.map.HeaderText = "map"
        Me.map.Name = "map"
        Me.map.ReadOnly = True
        Me.map.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'money
        '
        Me.money.HeaderText = "Money"
        Me.money.Name = "money"
        Me.money.ReadOnly = True
        Me.money.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'start
        '
        Me.start.HeaderText = "Monitor"
        Me.start.Name = "start"
        Me.start.ReadOnly = True
        Me.start.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.MpData)
        Me.Panel2.Controls.Add(Me.Msummary)
        Me.Panel2.Controls.Add(Me.Mhlabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Panel2.Size = New System.Drawing.Size(488, 208)
        Me.Panel2.TabIndex = 8
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(315, 254)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(163, 28)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Continue without savegame"
        Me.Button2.UseCompatibleTextRendering = True
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Mform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(488, 295)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Mform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Message"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MFtitle As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Mhlabel As Label
    Friend WithEvents Msummary As RichTextBox
    Friend WithEvents MpData As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents start As DataGridViewButtonColumn
    Friend WithEvents money As DataGridViewTextBoxColumn
    Friend WithEvents map As DataGridViewTextBoxColumn
    Friend WithEvents slotnr As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button2 As Button
End Class
