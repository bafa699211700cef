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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bttnOverview = New System.Windows.Forms.Button()
        Me.bttnOpersys = New System.Windows.Forms.Button()
        Me.bttnMotherbrd = New System.Windows.Forms.Button()
        Me.bttnMemory = New System.Windows.Forms.Button()
        Me.bttnProcessor = New System.Windows.Forms.Button()
        Me.bttnGraphiccrd = New System.Windows.Forms.Button()
        Me.bttnPeripherals = New System.Windows.Forms.Button()
        Me.bttnBattery = New System.Windows.Forms.Button()
        Me.bttnInsSoft = New System.Windows.Forms.Button()
        Me.bttnRunProcess = New System.Windows.Forms.Button()
        Me.bttnHrdDsk = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bttnAbout = New System.Windows.Forms.Button()
        Me.bttnDrivers = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.picSlide = New System.Windows.Forms.PictureBox()
        Me.bttnSettings = New System.Windows.Forms.Button()
        Me.Settingstooltip = New System.Windows.Forms.Label()
        Me.AboutTooltip = New System.Windows.Forms.Label()
        Me.fl2 = New System.Windows.Forms.PictureBox()
        Me.fl3 = New System.Windows.Forms.PictureBox()
        Me.fl4 = New System.Windows.Forms.PictureBox()
        Me.fl5 = New System.Windows.Forms.PictureBox()
        Me.fl1 = New System.Windows.Forms.PictureBox()
        Me.fl6 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.picSlide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(141, 73)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(614, 482)
        Me.Panel1.TabIndex = 0
        '
        'bttnOverview
        '
        Me.bttnOverview.BackColor = System.Drawing.Color.Gainsboro
        Me.bttnOverview.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnOverview.FlatAppearance.BorderSize = 0
        Me.bttnOverview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnOverview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnOverview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnOverview.ForeColor = System.Drawing.Color.Black
        Me.bttnOverview.Image = CType(resources.GetObject("bttnOverview.Image"), System.Drawing.Image)
        Me.bttnOverview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnOverview.Location = New System.Drawing.Point(3, 19)
        Me.bttnOverview.Name = "bttnOverview"
        Me.bttnOverview.Size = New System.Drawing.Size(141, 31)
        Me.bttnOverview.TabIndex = 1
        Me.bttnOverview.Text = "Overview"
        Me.bttnOverview.UseVisualStyleBackColor = False
        '
        'bttnOpersys
        '
        Me.bttnOpersys.BackColor = System.Drawing.Color.Transparent
        Me.bttnOpersys.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnOpersys.FlatAppearance.BorderSize = 0
        Me.bttnOpersys.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnOpersys.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnOpersys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnOpersys.ForeColor = System.Drawing.Color.Black
        Me.bttnOpersys.Image = CType(resources.GetObject("bttnOpersys.Image"), System.Drawing.Image)
        Me.bttnOpersys.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnOpersys.Location = New System.Drawing.Point(3, 57)
        Me.bttnOpersys.Name = "bttnOpersys"
        Me.bttnOpersys.Size = New System.Drawing.Size(141, 31)
        Me.bttnOpersys.TabIndex = 2
        Me.bttnOpersys.Text = "       Operating System"
        Me.bttnOpersys.UseVisualStyleBackColor = False
        '
        'bttnMotherbrd
        '
        Me.bttnMotherbrd.BackColor = System.Drawing.Color.Transparent
        Me.bttnMotherbrd.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnMotherbrd.FlatAppearance.BorderSize = 0
        Me.bttnMotherbrd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnMotherbrd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnMotherbrd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnMotherbrd.ForeColor = System.Drawing.Color.Black
        Me.bttnMotherbrd.Image = CType(resources.GetObject("bttnMotherbrd.Image"), System.Drawing.Image)
        Me.bttnMotherbrd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnMotherbrd.Location = New System.Drawing.Point(3, 95)
        Me.bttnMotherbrd.Name = "bttnMotherbrd"
        Me.bttnMotherbrd.Size = New System.Drawing.Size(141, 31)
        Me.bttnMotherbrd.TabIndex = 3
        Me.bttnMotherbrd.Text = "Motherboard"
        Me.bttnMotherbrd.UseVisualStyleBackColor = False
        '
        'bttnMemory
        '
        Me.bttnMemory.BackColor = System.Drawing.Color.Transparent
        Me.bttnMemory.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnMemory.FlatAppearance.BorderSize = 0
        Me.bttnMemory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnMemory.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnMemory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnMemory.ForeColor = System.Drawing.Color.Black
        Me.bttnMemory.Image = CType(resources.GetObject("bttnMemory.Image"), System.Drawing.Image)
        Me.bttnMemory.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnMemory.Location = New System.Drawing.Point(3, 133)
        Me.bttnMemory.Name = "bttnMemory"
        Me.bttnMemory.Size = New System.Drawing.Size(141, 31)
        Me.bttnMemory.TabIndex = 4
        Me.bttnMemory.Text = "Memory"
        Me.bttnMemory.UseVisualStyleBackColor = False
        '
        'bttnProcessor
        '
        Me.bttnProcessor.BackColor = System.Drawing.Color.Transparent
        Me.bttnProcessor.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnProcessor.FlatAppearance.BorderSize = 0
        Me.bttnProcessor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnProcessor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnProcessor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnProcessor.ForeColor = System.Drawing.Color.Black
        Me.bttnProcessor.Image = CType(resources.GetObject("bttnProcessor.Image"), System.Drawing.Image)
        Me.bttnProcessor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnProcessor.Location = New System.Drawing.Point(3, 171)
        Me.bttnProcessor.Name = "bttnProcessor"
        Me.bttnProcessor.Size = New System.Drawing.Size(141, 31)
        Me.bttnProcessor.TabIndex = 5
        Me.bttnProcessor.Text = "Processor"
        Me.bttnProcessor.UseVisualStyleBackColor = False
        '
        'bttnGraphiccrd
        '
        Me.bttnGraphiccrd.BackColor = System.Drawing.Color.Transparent
        Me.bttnGraphiccrd.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnGraphiccrd.FlatAppearance.BorderSize = 0
        Me.bttnGraphiccrd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnGraphiccrd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnGraphiccrd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnGraphiccrd.ForeColor = System.Drawing.Color.Black
        Me.bttnGraphiccrd.Image = CType(resources.GetObject("bttnGraphiccrd.Image"), System.Drawing.Image)
        Me.bttnGraphiccrd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnGraphiccrd.Location = New System.Drawing.Point(3, 209)
        Me.bttnGraphiccrd.Name = "bttnGraphiccrd"
        Me.bttnGraphiccrd.Size = New System.Drawing.Size(141, 31)
        Me.bttnGraphiccrd.TabIndex = 6
        Me.bttnGraphiccrd.Text = "Graphic Card"
        Me.bttnGraphiccrd.UseVisualStyleBackColor = False
        '
        'bttnPeripherals
        '
        Me.bttnPeripherals.BackColor = System.Drawing.Color.Transparent
        Me.bttnPeripherals.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnPeripherals.FlatAppearance.BorderSize = 0
        Me.bttnPeripherals.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnPeripherals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnPeripherals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnPeripherals.ForeColor = System.Drawing.Color.Black
        Me.bttnPeripherals.Image = CType(resources.GetObject("bttnPeripherals.Image"), System.Drawing.Image)
        Me.bttnPeripherals.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnPeripherals.Location = New System.Drawing.Point(3, 247)
        Me.bttnPeripherals.Name = "bttnPeripherals"
        Me.bttnPeripherals.Size = New System.Drawing.Size(141, 31)
        Me.bttnPeripherals.TabIndex = 7
        Me.bttnPeripherals.Text = "Peripherals"
        Me.bttnPeripherals.UseVisualStyleBackColor = False
        '
        'bttnBattery
        '
        Me.bttnBattery.BackColor = System.Drawing.Color.Transparent
        Me.bttnBattery.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnBattery.FlatAppearance.BorderSize = 0
        Me.bttnBattery.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnBattery.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnBattery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnBattery.Image = CType(resources.GetObject("bttnBattery.Image"), System.Drawing.Image)
        Me.bttnBattery.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnBattery.Location = New System.Drawing.Point(3, 437)
        Me.bttnBattery.Name = "bttnBattery"
        Me.bttnBattery.Size = New System.Drawing.Size(141, 31)
        Me.bttnBattery.TabIndex = 8
        Me.bttnBattery.Text = "Battery"
        Me.bttnBattery.UseVisualStyleBackColor = False
        '
        'bttnInsSoft
        '
        Me.bttnInsSoft.BackColor = System.Drawing.Color.Transparent
        Me.bttnInsSoft.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnInsSoft.FlatAppearance.BorderSize = 0
        Me.bttnInsSoft.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnInsSoft.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnInsSoft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnInsSoft.Image = CType(resources.GetObject("bttnInsSoft.Image"), System.Drawing.Image)
        Me.bttnInsSoft.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnInsSoft.Location = New System.Drawing.Point(3, 323)
        Me.bttnInsSoft.Name = "bttnInsSoft"
        Me.bttnInsSoft.Size = New System.Drawing.Size(141, 31)
        Me.bttnInsSoft.TabIndex = 9
        Me.bttnInsSoft.Text = "Software"
        Me.bttnInsSoft.UseVisualStyleBackColor = False
        '
        'bttnRunProcess
        '
        Me.bttnRunProcess.BackColor = System.Drawing.Color.Transparent
        Me.bttnRunProcess.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnRunProcess.FlatAppearance.BorderSize = 0
        Me.bttnRunProcess.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnRunProcess.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnRunProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnRunProcess.Image = CType(resources.GetObject("bttnRunProcess.Image"), System.Drawing.Image)
        Me.bttnRunProcess.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnRunProcess.Location = New System.Drawing.Point(3, 361)
        Me.bttnRunProcess.Name = "bttnRunProcess"
        Me.bttnRunProcess.Size = New System.Drawing.Size(141, 31)
        Me.bttnRunProcess.TabIndex = 10
        Me.bttnRunProcess.Text = "    Running Process"
        Me.bttnRunProcess.UseVisualStyleBackColor = False
        '
        'bttnHrdDsk
        '
        Me.bttnHrdDsk.BackColor = System.Drawing.Color.Transparent
        Me.bttnHrdDsk.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnHrdDsk.FlatAppearance.BorderSize = 0
        Me.bttnHrdDsk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnHrdDsk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnHrdDsk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnHrdDsk.Image = CType(resources.GetObject("bttnHrdDsk.Image"), System.Drawing.Image)
        Me.bttnHrdDsk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnHrdDsk.Location = New System.Drawing.Point(3, 399)
        Me.bttnHrdDsk.Name = "bttnHrdDsk"
        Me.bttnHrdDsk.Size = New System.Drawing.Size(141, 31)
        Me.bttnHrdDsk.TabIndex = 11
        Me.bttnHrdDsk.Text = "Harddisk"
        Me.bttnHrdDsk.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(91, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 25)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Sys Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(247, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "v 7.1.0"
        '
        'bttnAbout
        '
        Me.bttnAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnAbout.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bttnAbout.FlatAppearance.BorderSize = 0
        Me.bttnAbout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.bttnAbout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.bttnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnAbout.ForeColor = System.Drawing.Color.Black
        Me.bttnAbout.Image = CType(resources.GetObject("bttnAbout.Image"), System.Drawing.Image)
        Me.bttnAbout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bttnAbout.Location = New System.Drawing.Point(687, 30)
        Me.bttnAbout.Name = "bttnAbout"
        Me.bttnAbout.Size = New System.Drawing.Size(43, 43)
        Me.bttnAbout.TabIndex = 16
        Me.bttnAbout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bttnAbout.UseVisualStyleBackColor = True
        '
        'bttnDrivers
        '
        Me.bttnDrivers.BackColor = System.Drawing.Color.Transparent
        Me.bttnDrivers.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.bttnDrivers.FlatAppearance.BorderSize = 0
        Me.bttnDrivers.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.bttnDrivers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.bttnDrivers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnDrivers.Image = CType(resources.GetObject("bttnDrivers.Image"), System.Drawing.Image)
        Me.bttnDrivers.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnDrivers.Location = New System.Drawing.Point(3, 285)
        Me.bttnDrivers.Name = "bttnDrivers"
        Me.bttnDrivers.Size = New System.Drawing.Size(141, 31)
        Me.bttnDrivers.TabIndex = 17
        Me.bttnDrivers.Text = "Installed Drivers"
        Me.bttnDrivers.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(93, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Selvaren Soft"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Panel2.Controls.Add(Me.picSlide)
        Me.Panel2.Controls.Add(Me.bttnBattery)
        Me.Panel2.Controls.Add(Me.bttnDrivers)
        Me.Panel2.Controls.Add(Me.bttnOverview)
        Me.Panel2.Controls.Add(Me.bttnOpersys)
        Me.Panel2.Controls.Add(Me.bttnMotherbrd)
        Me.Panel2.Controls.Add(Me.bttnMemory)
        Me.Panel2.Controls.Add(Me.bttnProcessor)
        Me.Panel2.Controls.Add(Me.bttnHrdDsk)
        Me.Panel2.Controls.Add(Me.bttnGraphiccrd)
        Me.Panel2.Controls.Add(Me.bttnRunProcess)
        Me.Panel2.Controls.Add(Me.bttnPeripherals)
        Me.Panel2.Controls.Add(Me.bttnInsSoft)
        Me.Panel2.Location = New System.Drawing.Point(-3, 73)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 492)
        Me.Panel2.TabIndex = 20
        '
        'picSlide
        '
        Me.picSlide.BackColor = System.Drawing.Color.Gainsboro
        Me.picSlide.Image = CType(resources.GetObject("picSlide.Image"), System.Drawing.Image)
        Me.picSlide.Location = New System.Drawing.Point(133, 19)
        Me.picSlide.Name = "picSlide"
        Me.picSlide.Size = New System.Drawing.Size(29, 31)
        Me.picSlide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSlide.TabIndex = 22
        Me.picSlide.TabStop = False
        '
        'bttnSettings
        '
        Me.bttnSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnSettings.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bttnSettings.FlatAppearance.BorderSize = 0
        Me.bttnSettings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.bttnSettings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.bttnSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnSettings.ForeColor = System.Drawing.Color.Black
        Me.bttnSettings.Image = CType(resources.GetObject("bttnSettings.Image"), System.Drawing.Image)
        Me.bttnSettings.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bttnSettings.Location = New System.Drawing.Point(638, 30)
        Me.bttnSettings.Name = "bttnSettings"
        Me.bttnSettings.Size = New System.Drawing.Size(43, 43)
        Me.bttnSettings.TabIndex = 21
        Me.bttnSettings.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bttnSettings.UseVisualStyleBackColor = True
        '
        'Settingstooltip
        '
        Me.Settingstooltip.AutoSize = True
        Me.Settingstooltip.BackColor = System.Drawing.Color.Transparent
        Me.Settingstooltip.ForeColor = System.Drawing.Color.White
        Me.Settingstooltip.Location = New System.Drawing.Point(635, 9)
        Me.Settingstooltip.Name = "Settingstooltip"
        Me.Settingstooltip.Size = New System.Drawing.Size(45, 13)
        Me.Settingstooltip.TabIndex = 22
        Me.Settingstooltip.Text = "Settings"
        Me.Settingstooltip.Visible = False
        '
        'AboutTooltip
        '
        Me.AboutTooltip.AutoSize = True
        Me.AboutTooltip.BackColor = System.Drawing.Color.Transparent
        Me.AboutTooltip.ForeColor = System.Drawing.Color.White
        Me.AboutTooltip.Location = New System.Drawing.Point(693, 9)
        Me.AboutTooltip.Name = "AboutTooltip"
        Me.AboutTooltip.Size = New System.Drawing.Size(35, 13)
        Me.AboutTooltip.TabIndex = 23
        Me.AboutTooltip.Text = "About"
        Me.AboutTooltip.Visible = False
        '
        'fl2
        '
        Me.fl2.BackColor = System.Drawing.Color.Transparent
        Me.fl2.Image = CType(resources.GetObject("fl2.Image"), System.Drawing.Image)
        Me.fl2.Location = New System.Drawing.Point(304, 2)
        Me.fl2.Name = "fl2"
        Me.fl2.Size = New System.Drawing.Size(28, 28)
        Me.fl2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl2.TabIndex = 24
        Me.fl2.TabStop = False
        Me.fl2.Visible = False
        '
        'fl3
        '
        Me.fl3.BackColor = System.Drawing.Color.Transparent
        Me.fl3.Image = CType(resources.GetObject("fl3.Image"), System.Drawing.Image)
        Me.fl3.Location = New System.Drawing.Point(409, 39)
        Me.fl3.Name = "fl3"
        Me.fl3.Size = New System.Drawing.Size(28, 28)
        Me.fl3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl3.TabIndex = 25
        Me.fl3.TabStop = False
        Me.fl3.Visible = False
        '
        'fl4
        '
        Me.fl4.BackColor = System.Drawing.Color.Transparent
        Me.fl4.Image = CType(resources.GetObject("fl4.Image"), System.Drawing.Image)
        Me.fl4.Location = New System.Drawing.Point(568, -3)
        Me.fl4.Name = "fl4"
        Me.fl4.Size = New System.Drawing.Size(28, 28)
        Me.fl4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl4.TabIndex = 26
        Me.fl4.TabStop = False
        Me.fl4.Visible = False
        '
        'fl5
        '
        Me.fl5.BackColor = System.Drawing.Color.Transparent
        Me.fl5.Image = CType(resources.GetObject("fl5.Image"), System.Drawing.Image)
        Me.fl5.Location = New System.Drawing.Point(604, 47)
        Me.fl5.Name = "fl5"
        Me.fl5.Size = New System.Drawing.Size(28, 28)
        Me.fl5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl5.TabIndex = 27
        Me.fl5.TabStop = False
        Me.fl5.Visible = False
        '
        'fl1
        '
        Me.fl1.BackColor = System.Drawing.Color.Transparent
        Me.fl1.Image = CType(resources.GetObject("fl1.Image"), System.Drawing.Image)
        Me.fl1.Location = New System.Drawing.Point(74, 47)
        Me.fl1.Name = "fl1"
        Me.fl1.Size = New System.Drawing.Size(28, 28)
        Me.fl1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl1.TabIndex = 28
        Me.fl1.TabStop = False
        '
        'fl6
        '
        Me.fl6.BackColor = System.Drawing.Color.Transparent
        Me.fl6.Image = CType(resources.GetObject("fl6.Image"), System.Drawing.Image)
        Me.fl6.Location = New System.Drawing.Point(730, 24)
        Me.fl6.Name = "fl6"
        Me.fl6.Size = New System.Drawing.Size(28, 28)
        Me.fl6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fl6.TabIndex = 29
        Me.fl6.TabStop = False
        Me.fl6.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(754, 553)
        Me.Controls.Add(Me.fl6)
        Me.Controls.Add(Me.fl4)
        Me.Controls.Add(Me.fl3)
        Me.Controls.Add(Me.fl2)
        Me.Controls.Add(Me.AboutTooltip)
        Me.Controls.Add(Me.Settingstooltip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bttnSettings)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bttnAbout)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fl5)
        Me.Controls.Add(Me.fl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.picSlide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bttnOverview As System.Windows.Forms.Button
    Friend WithEvents bttnOpersys As System.Windows.Forms.Button
    Friend WithEvents bttnMotherbrd As System.Windows.Forms.Button
    Friend WithEvents bttnMemory As System.Windows.Forms.Button
    Friend WithEvents bttnProcessor As System.Windows.Forms.Button
    Friend WithEvents bttnGraphiccrd As System.Windows.Forms.Button
    Friend WithEvents bttnPeripherals As System.Windows.Forms.Button
    Friend WithEvents bttnBattery As System.Windows.Forms.Button
    Friend WithEvents bttnInsSoft As System.Windows.Forms.Button
    Friend WithEvents bttnRunProcess As System.Windows.Forms.Button
    Friend WithEvents bttnHrdDsk As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bttnAbout As System.Windows.Forms.Button
    Friend WithEvents bttnDrivers As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bttnSettings As System.Windows.Forms.Button
    Friend WithEvents picSlide As System.Windows.Forms.PictureBox
    Friend WithEvents Settingstooltip As System.Windows.Forms.Label
    Friend WithEvents AboutTooltip As System.Windows.Forms.Label
    Friend WithEvents fl2 As System.Windows.Forms.PictureBox
    Friend WithEvents fl3 As System.Windows.Forms.PictureBox
    Friend WithEvents fl4 As System.Windows.Forms.PictureBox
    Friend WithEvents fl5 As System.Windows.Forms.PictureBox
    Friend WithEvents fl1 As System.Windows.Forms.PictureBox
    Friend WithEvents fl6 As System.Windows.Forms.PictureBox

End Class
