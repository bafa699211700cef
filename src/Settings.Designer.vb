<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tmrtogglereverse = New System.Windows.Forms.Timer(Me.components)
        Me.tmrtoggle = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tmrInStCh = New System.Windows.Forms.Timer(Me.components)
        Me.tmrInStChrev = New System.Windows.Forms.Timer(Me.components)
        Me.lblToggStat2 = New System.Windows.Forms.Label()
        Me.lblToggStat1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chedri = New System.Windows.Forms.CheckBox()
        Me.chePro = New System.Windows.Forms.CheckBox()
        Me.Chesoft = New System.Windows.Forms.CheckBox()
        Me.cheStorage = New System.Windows.Forms.CheckBox()
        Me.ChePartition = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cheMo = New System.Windows.Forms.CheckBox()
        Me.cheoperatingsystem = New System.Windows.Forms.CheckBox()
        Me.cheprocessor = New System.Windows.Forms.CheckBox()
        Me.cheRM = New System.Windows.Forms.CheckBox()
        Me.ChePeriph = New System.Windows.Forms.CheckBox()
        Me.cheGraphics = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.togglebutton = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.borderoper = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.togglebutton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borderoper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(32, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 33)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(71, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 19)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Settings  "
        '
        'tmrtogglereverse
        '
        Me.tmrtogglereverse.Interval = 5
        '
        'tmrtoggle
        '
        Me.tmrtoggle.Interval = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(94, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 19)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Aero Glass"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 19)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Check Internet Status on startup"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 19)
        Me.Label4.TabIndex = 89
        '
        'tmrInStCh
        '
        Me.tmrInStCh.Interval = 5
        '
        'tmrInStChrev
        '
        Me.tmrInStChrev.Interval = 5
        '
        'lblToggStat2
        '
        Me.lblToggStat2.AutoSize = True
        Me.lblToggStat2.ForeColor = System.Drawing.Color.DarkGray
        Me.lblToggStat2.Location = New System.Drawing.Point(527, 161)
        Me.lblToggStat2.Name = "lblToggStat2"
        Me.lblToggStat2.Size = New System.Drawing.Size(46, 13)
        Me.lblToggStat2.TabIndex = 90
        Me.lblToggStat2.Text = "Enabled"
        '
        'lblToggStat1
        '
        Me.lblToggStat1.AutoSize = True
        Me.lblToggStat1.ForeColor = System.Drawing.Color.DarkGray
        Me.lblToggStat1.Location = New System.Drawing.Point(527, 121)
        Me.lblToggStat1.Name = "lblToggStat1"
        Me.lblToggStat1.Size = New System.Drawing.Size(46, 13)
        Me.lblToggStat1.TabIndex = 90
        Me.lblToggStat1.Text = "Enabled"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(71, 229)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 19)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Report Creation  "
        '
        'chedri
        '
        Me.chedri.AutoSize = True
        Me.chedri.Location = New System.Drawing.Point(368, 295)
        Me.chedri.Name = "chedri"
        Me.chedri.Size = New System.Drawing.Size(59, 17)
        Me.chedri.TabIndex = 93
        Me.chedri.Text = "Drivers"
        Me.chedri.UseVisualStyleBackColor = True
        '
        'chePro
        '
        Me.chePro.AutoSize = True
        Me.chePro.Location = New System.Drawing.Point(98, 295)
        Me.chePro.Name = "chePro"
        Me.chePro.Size = New System.Drawing.Size(75, 17)
        Me.chePro.TabIndex = 94
        Me.chePro.Text = "Processes"
        Me.chePro.UseVisualStyleBackColor = True
        '
        'Chesoft
        '
        Me.Chesoft.AutoSize = True
        Me.Chesoft.Location = New System.Drawing.Point(98, 318)
        Me.Chesoft.Name = "Chesoft"
        Me.Chesoft.Size = New System.Drawing.Size(68, 17)
        Me.Chesoft.TabIndex = 95
        Me.Chesoft.Text = "Software"
        Me.Chesoft.UseVisualStyleBackColor = True
        '
        'cheStorage
        '
        Me.cheStorage.AutoSize = True
        Me.cheStorage.Checked = True
        Me.cheStorage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheStorage.Location = New System.Drawing.Point(98, 341)
        Me.cheStorage.Name = "cheStorage"
        Me.cheStorage.Size = New System.Drawing.Size(105, 17)
        Me.cheStorage.TabIndex = 96
        Me.cheStorage.Text = "Storage Devices"
        Me.cheStorage.UseVisualStyleBackColor = True
        '
        'ChePartition
        '
        Me.ChePartition.AutoSize = True
        Me.ChePartition.Checked = True
        Me.ChePartition.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChePartition.Location = New System.Drawing.Point(98, 364)
        Me.ChePartition.Name = "ChePartition"
        Me.ChePartition.Size = New System.Drawing.Size(93, 17)
        Me.ChePartition.TabIndex = 97
        Me.ChePartition.Text = "Disk Partitions"
        Me.ChePartition.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(72, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(251, 13)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "Select the sections you want to include in the report"
        '
        'cheMo
        '
        Me.cheMo.AutoSize = True
        Me.cheMo.Checked = True
        Me.cheMo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheMo.Location = New System.Drawing.Point(240, 318)
        Me.cheMo.Name = "cheMo"
        Me.cheMo.Size = New System.Drawing.Size(86, 17)
        Me.cheMo.TabIndex = 101
        Me.cheMo.Text = "Motherboard"
        Me.cheMo.UseVisualStyleBackColor = True
        '
        'cheoperatingsystem
        '
        Me.cheoperatingsystem.AutoSize = True
        Me.cheoperatingsystem.Checked = True
        Me.cheoperatingsystem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheoperatingsystem.Location = New System.Drawing.Point(240, 295)
        Me.cheoperatingsystem.Name = "cheoperatingsystem"
        Me.cheoperatingsystem.Size = New System.Drawing.Size(109, 17)
        Me.cheoperatingsystem.TabIndex = 100
        Me.cheoperatingsystem.Text = "Operating System"
        Me.cheoperatingsystem.UseVisualStyleBackColor = True
        '
        'cheprocessor
        '
        Me.cheprocessor.AutoSize = True
        Me.cheprocessor.Checked = True
        Me.cheprocessor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheprocessor.Location = New System.Drawing.Point(98, 387)
        Me.cheprocessor.Name = "cheprocessor"
        Me.cheprocessor.Size = New System.Drawing.Size(73, 17)
        Me.cheprocessor.TabIndex = 99
        Me.cheprocessor.Text = "Processor"
        Me.cheprocessor.UseVisualStyleBackColor = True
        '
        'cheRM
        '
        Me.cheRM.AutoSize = True
        Me.cheRM.Checked = True
        Me.cheRM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheRM.Location = New System.Drawing.Point(240, 341)
        Me.cheRM.Name = "cheRM"
        Me.cheRM.Size = New System.Drawing.Size(50, 17)
        Me.cheRM.TabIndex = 102
        Me.cheRM.Text = "RAM"
        Me.cheRM.UseVisualStyleBackColor = True
        '
        'ChePeriph
        '
        Me.ChePeriph.AutoSize = True
        Me.ChePeriph.Checked = True
        Me.ChePeriph.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChePeriph.Location = New System.Drawing.Point(240, 364)
        Me.ChePeriph.Name = "ChePeriph"
        Me.ChePeriph.Size = New System.Drawing.Size(78, 17)
        Me.ChePeriph.TabIndex = 103
        Me.ChePeriph.Text = "Peripherals"
        Me.ChePeriph.UseVisualStyleBackColor = True
        '
        'cheGraphics
        '
        Me.cheGraphics.AutoSize = True
        Me.cheGraphics.Checked = True
        Me.cheGraphics.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cheGraphics.Location = New System.Drawing.Point(240, 387)
        Me.cheGraphics.Name = "cheGraphics"
        Me.cheGraphics.Size = New System.Drawing.Size(88, 17)
        Me.cheGraphics.TabIndex = 104
        Me.cheGraphics.Text = "Graphic Card"
        Me.cheGraphics.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(471, 441)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 23)
        Me.Button1.TabIndex = 105
        Me.Button1.Text = "Create Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(478, 415)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "Creating Report !"
        Me.Label7.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(142, 240)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(445, 1)
        Me.PictureBox3.TabIndex = 91
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(471, 155)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(446, 155)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 19)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 85
        Me.PictureBox2.TabStop = False
        '
        'togglebutton
        '
        Me.togglebutton.Image = CType(resources.GetObject("togglebutton.Image"), System.Drawing.Image)
        Me.togglebutton.Location = New System.Drawing.Point(471, 121)
        Me.togglebutton.Name = "togglebutton"
        Me.togglebutton.Size = New System.Drawing.Size(33, 18)
        Me.togglebutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.togglebutton.TabIndex = 83
        Me.togglebutton.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(446, 121)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 19)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 82
        Me.PictureBox4.TabStop = False
        '
        'borderoper
        '
        Me.borderoper.Image = CType(resources.GetObject("borderoper.Image"), System.Drawing.Image)
        Me.borderoper.Location = New System.Drawing.Point(142, 92)
        Me.borderoper.Name = "borderoper"
        Me.borderoper.Size = New System.Drawing.Size(445, 1)
        Me.borderoper.TabIndex = 78
        Me.borderoper.TabStop = False
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cheGraphics)
        Me.Controls.Add(Me.ChePeriph)
        Me.Controls.Add(Me.cheRM)
        Me.Controls.Add(Me.cheMo)
        Me.Controls.Add(Me.cheoperatingsystem)
        Me.Controls.Add(Me.cheprocessor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ChePartition)
        Me.Controls.Add(Me.cheStorage)
        Me.Controls.Add(Me.Chesoft)
        Me.Controls.Add(Me.chePro)
        Me.Controls.Add(Me.chedri)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblToggStat1)
        Me.Controls.Add(Me.lblToggStat2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.togglebutton)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.borderoper)
        Me.Controls.Add(Me.Label8)
        Me.Name = "Settings"
        Me.Size = New System.Drawing.Size(614, 482)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.togglebutton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borderoper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents borderoper As System.Windows.Forms.PictureBox
    Friend WithEvents togglebutton As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrtogglereverse As System.Windows.Forms.Timer
    Friend WithEvents tmrtoggle As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tmrInStCh As System.Windows.Forms.Timer
    Friend WithEvents tmrInStChrev As System.Windows.Forms.Timer
    Friend WithEvents lblToggStat2 As System.Windows.Forms.Label
    Friend WithEvents lblToggStat1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents chedri As System.Windows.Forms.CheckBox
    Friend WithEvents chePro As System.Windows.Forms.CheckBox
    Friend WithEvents Chesoft As System.Windows.Forms.CheckBox
    Friend WithEvents cheStorage As System.Windows.Forms.CheckBox
    Friend WithEvents ChePartition As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cheMo As System.Windows.Forms.CheckBox
    Friend WithEvents cheoperatingsystem As System.Windows.Forms.CheckBox
    Friend WithEvents cheprocessor As System.Windows.Forms.CheckBox
    Friend WithEvents cheRM As System.Windows.Forms.CheckBox
    Friend WithEvents ChePeriph As System.Windows.Forms.CheckBox
    Friend WithEvents cheGraphics As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
