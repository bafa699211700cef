<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Overview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Overview))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblOsServicePck = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOSEdition = New System.Windows.Forms.Label()
        Me.lblovermanufa = New System.Windows.Forms.Label()
        Me.lblOSManufac = New System.Windows.Forms.Label()
        Me.lbloveroper = New System.Windows.Forms.Label()
        Me.lblovermtherundpro = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbloverpro = New System.Windows.Forms.Label()
        Me.lblprocessornm = New System.Windows.Forms.Label()
        Me.lblovermomanu = New System.Windows.Forms.Label()
        Me.lblMoManu = New System.Windows.Forms.Label()
        Me.lblovermomo = New System.Windows.Forms.Label()
        Me.lblMoModel = New System.Windows.Forms.Label()
        Me.lblovermis = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbloverinter = New System.Windows.Forms.Label()
        Me.lblInternet = New System.Windows.Forms.Label()
        Me.lbloverlstbtupdt = New System.Windows.Forms.Label()
        Me.lblSysBootUpDt = New System.Windows.Forms.Label()
        Me.lbloversysuptm = New System.Windows.Forms.Label()
        Me.lblSysUptime = New System.Windows.Forms.Label()
        Me.lblover1 = New System.Windows.Forms.Label()
        Me.tmrsysuptm = New System.Windows.Forms.Timer(Me.components)
        Me.lblreftooltip = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.bordermotherbrd = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.borderoper = New System.Windows.Forms.PictureBox()
        Me.BGWRInternet = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbloverexternip = New System.Windows.Forms.Label()
        Me.lblIPAddress = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblrmper = New System.Windows.Forms.Label()
        Me.lblproper = New System.Windows.Forms.Label()
        Me.perCPU = New System.Diagnostics.PerformanceCounter()
        Me.tmrCPU = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bordermotherbrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borderoper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOsServicePck, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOSEdition, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblovermanufa, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOSManufac, 1, 1)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(34, 78)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(161, 64)
        Me.TableLayoutPanel2.TabIndex = 64
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 48)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 12)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Service Pack:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOsServicePck
        '
        Me.lblOsServicePck.AutoEllipsis = True
        Me.lblOsServicePck.AutoSize = True
        Me.lblOsServicePck.BackColor = System.Drawing.Color.Transparent
        Me.lblOsServicePck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOsServicePck.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOsServicePck.ForeColor = System.Drawing.Color.Black
        Me.lblOsServicePck.Location = New System.Drawing.Point(134, 48)
        Me.lblOsServicePck.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOsServicePck.Name = "lblOsServicePck"
        Me.lblOsServicePck.Size = New System.Drawing.Size(23, 12)
        Me.lblOsServicePck.TabIndex = 36
        Me.lblOsServicePck.Text = "    "
        Me.lblOsServicePck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 14)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Windows Edition:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOSEdition
        '
        Me.lblOSEdition.AutoEllipsis = True
        Me.lblOSEdition.AutoSize = True
        Me.lblOSEdition.BackColor = System.Drawing.Color.Transparent
        Me.lblOSEdition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOSEdition.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSEdition.ForeColor = System.Drawing.Color.Black
        Me.lblOSEdition.Location = New System.Drawing.Point(134, 4)
        Me.lblOSEdition.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOSEdition.Name = "lblOSEdition"
        Me.lblOSEdition.Size = New System.Drawing.Size(23, 14)
        Me.lblOSEdition.TabIndex = 29
        Me.lblOSEdition.Text = "    "
        Me.lblOSEdition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblovermanufa
        '
        Me.lblovermanufa.AutoSize = True
        Me.lblovermanufa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblovermanufa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblovermanufa.ForeColor = System.Drawing.Color.Black
        Me.lblovermanufa.Location = New System.Drawing.Point(4, 26)
        Me.lblovermanufa.Margin = New System.Windows.Forms.Padding(4)
        Me.lblovermanufa.Name = "lblovermanufa"
        Me.lblovermanufa.Size = New System.Drawing.Size(122, 14)
        Me.lblovermanufa.TabIndex = 34
        Me.lblovermanufa.Text = "Manufacturer:"
        Me.lblovermanufa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOSManufac
        '
        Me.lblOSManufac.AutoEllipsis = True
        Me.lblOSManufac.AutoSize = True
        Me.lblOSManufac.BackColor = System.Drawing.Color.Transparent
        Me.lblOSManufac.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOSManufac.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSManufac.ForeColor = System.Drawing.Color.Black
        Me.lblOSManufac.Location = New System.Drawing.Point(134, 26)
        Me.lblOSManufac.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOSManufac.Name = "lblOSManufac"
        Me.lblOSManufac.Size = New System.Drawing.Size(23, 14)
        Me.lblOSManufac.TabIndex = 35
        Me.lblOSManufac.Text = "    "
        Me.lblOSManufac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbloveroper
        '
        Me.lbloveroper.AutoSize = True
        Me.lbloveroper.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbloveroper.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloveroper.Location = New System.Drawing.Point(34, 45)
        Me.lbloveroper.Name = "lbloveroper"
        Me.lbloveroper.Size = New System.Drawing.Size(124, 19)
        Me.lbloveroper.TabIndex = 66
        Me.lbloveroper.Text = "Operating System"
        '
        'lblovermtherundpro
        '
        Me.lblovermtherundpro.AutoSize = True
        Me.lblovermtherundpro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblovermtherundpro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblovermtherundpro.Location = New System.Drawing.Point(34, 150)
        Me.lblovermtherundpro.Name = "lblovermtherundpro"
        Me.lblovermtherundpro.Size = New System.Drawing.Size(188, 19)
        Me.lblovermtherundpro.TabIndex = 70
        Me.lblovermtherundpro.Text = "Motherboard and Processor"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.lbloverpro, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblprocessornm, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblovermomanu, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMoManu, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblovermomo, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMoModel, 1, 1)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(34, 177)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(161, 66)
        Me.TableLayoutPanel1.TabIndex = 68
        '
        'lbloverpro
        '
        Me.lbloverpro.AutoEllipsis = True
        Me.lbloverpro.AutoSize = True
        Me.lbloverpro.BackColor = System.Drawing.Color.Transparent
        Me.lbloverpro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloverpro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloverpro.ForeColor = System.Drawing.Color.Black
        Me.lbloverpro.Location = New System.Drawing.Point(4, 48)
        Me.lbloverpro.Margin = New System.Windows.Forms.Padding(4)
        Me.lbloverpro.Name = "lbloverpro"
        Me.lbloverpro.Size = New System.Drawing.Size(122, 14)
        Me.lbloverpro.TabIndex = 37
        Me.lbloverpro.Text = "Processor:"
        Me.lbloverpro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblprocessornm
        '
        Me.lblprocessornm.AutoEllipsis = True
        Me.lblprocessornm.AutoSize = True
        Me.lblprocessornm.BackColor = System.Drawing.Color.Transparent
        Me.lblprocessornm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprocessornm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprocessornm.ForeColor = System.Drawing.Color.Black
        Me.lblprocessornm.Location = New System.Drawing.Point(134, 48)
        Me.lblprocessornm.Margin = New System.Windows.Forms.Padding(4)
        Me.lblprocessornm.Name = "lblprocessornm"
        Me.lblprocessornm.Size = New System.Drawing.Size(23, 14)
        Me.lblprocessornm.TabIndex = 36
        Me.lblprocessornm.Text = "    "
        Me.lblprocessornm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblovermomanu
        '
        Me.lblovermomanu.AutoSize = True
        Me.lblovermomanu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblovermomanu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblovermomanu.ForeColor = System.Drawing.Color.Black
        Me.lblovermomanu.Location = New System.Drawing.Point(4, 4)
        Me.lblovermomanu.Margin = New System.Windows.Forms.Padding(4)
        Me.lblovermomanu.Name = "lblovermomanu"
        Me.lblovermomanu.Size = New System.Drawing.Size(122, 14)
        Me.lblovermomanu.TabIndex = 28
        Me.lblovermomanu.Text = "Manufacturer:"
        Me.lblovermomanu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMoManu
        '
        Me.lblMoManu.AutoEllipsis = True
        Me.lblMoManu.AutoSize = True
        Me.lblMoManu.BackColor = System.Drawing.Color.Transparent
        Me.lblMoManu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMoManu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoManu.ForeColor = System.Drawing.Color.Black
        Me.lblMoManu.Location = New System.Drawing.Point(134, 4)
        Me.lblMoManu.Margin = New System.Windows.Forms.Padding(4)
        Me.lblMoManu.Name = "lblMoManu"
        Me.lblMoManu.Size = New System.Drawing.Size(23, 14)
        Me.lblMoManu.TabIndex = 29
        Me.lblMoManu.Text = "    "
        Me.lblMoManu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblovermomo
        '
        Me.lblovermomo.AutoSize = True
        Me.lblovermomo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblovermomo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblovermomo.ForeColor = System.Drawing.Color.Black
        Me.lblovermomo.Location = New System.Drawing.Point(4, 26)
        Me.lblovermomo.Margin = New System.Windows.Forms.Padding(4)
        Me.lblovermomo.Name = "lblovermomo"
        Me.lblovermomo.Size = New System.Drawing.Size(122, 14)
        Me.lblovermomo.TabIndex = 34
        Me.lblovermomo.Text = "Model:"
        Me.lblovermomo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMoModel
        '
        Me.lblMoModel.AutoEllipsis = True
        Me.lblMoModel.AutoSize = True
        Me.lblMoModel.BackColor = System.Drawing.Color.Transparent
        Me.lblMoModel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMoModel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoModel.ForeColor = System.Drawing.Color.Black
        Me.lblMoModel.Location = New System.Drawing.Point(134, 26)
        Me.lblMoModel.Margin = New System.Windows.Forms.Padding(4)
        Me.lblMoModel.Name = "lblMoModel"
        Me.lblMoModel.Size = New System.Drawing.Size(23, 14)
        Me.lblMoModel.TabIndex = 35
        Me.lblMoModel.Text = "    "
        Me.lblMoModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblovermis
        '
        Me.lblovermis.AutoSize = True
        Me.lblovermis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblovermis.Location = New System.Drawing.Point(34, 254)
        Me.lblovermis.Name = "lblovermis"
        Me.lblovermis.Size = New System.Drawing.Size(103, 19)
        Me.lblovermis.TabIndex = 73
        Me.lblovermis.Text = "Miscellaneous"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.lbloverinter, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblInternet, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lbloverlstbtupdt, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSysBootUpDt, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lbloversysuptm, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSysUptime, 1, 1)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(34, 285)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(146, 66)
        Me.TableLayoutPanel3.TabIndex = 74
        '
        'lbloverinter
        '
        Me.lbloverinter.AutoSize = True
        Me.lbloverinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloverinter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloverinter.ForeColor = System.Drawing.Color.Black
        Me.lbloverinter.Location = New System.Drawing.Point(4, 48)
        Me.lbloverinter.Margin = New System.Windows.Forms.Padding(4)
        Me.lbloverinter.Name = "lbloverinter"
        Me.lbloverinter.Size = New System.Drawing.Size(107, 14)
        Me.lbloverinter.TabIndex = 37
        Me.lbloverinter.Text = "Internet:"
        Me.lbloverinter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInternet
        '
        Me.lblInternet.AutoSize = True
        Me.lblInternet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInternet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternet.ForeColor = System.Drawing.Color.Black
        Me.lblInternet.Location = New System.Drawing.Point(119, 48)
        Me.lblInternet.Margin = New System.Windows.Forms.Padding(4)
        Me.lblInternet.Name = "lblInternet"
        Me.lblInternet.Size = New System.Drawing.Size(23, 14)
        Me.lblInternet.TabIndex = 36
        Me.lblInternet.Text = "    "
        Me.lblInternet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbloverlstbtupdt
        '
        Me.lbloverlstbtupdt.AutoSize = True
        Me.lbloverlstbtupdt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloverlstbtupdt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloverlstbtupdt.ForeColor = System.Drawing.Color.Black
        Me.lbloverlstbtupdt.Location = New System.Drawing.Point(4, 4)
        Me.lbloverlstbtupdt.Margin = New System.Windows.Forms.Padding(4)
        Me.lbloverlstbtupdt.Name = "lbloverlstbtupdt"
        Me.lbloverlstbtupdt.Size = New System.Drawing.Size(107, 14)
        Me.lbloverlstbtupdt.TabIndex = 28
        Me.lbloverlstbtupdt.Text = "Last Boot Update:"
        Me.lbloverlstbtupdt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysBootUpDt
        '
        Me.lblSysBootUpDt.AutoEllipsis = True
        Me.lblSysBootUpDt.AutoSize = True
        Me.lblSysBootUpDt.BackColor = System.Drawing.Color.Transparent
        Me.lblSysBootUpDt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSysBootUpDt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysBootUpDt.ForeColor = System.Drawing.Color.Black
        Me.lblSysBootUpDt.Location = New System.Drawing.Point(119, 4)
        Me.lblSysBootUpDt.Margin = New System.Windows.Forms.Padding(4)
        Me.lblSysBootUpDt.Name = "lblSysBootUpDt"
        Me.lblSysBootUpDt.Size = New System.Drawing.Size(23, 14)
        Me.lblSysBootUpDt.TabIndex = 29
        Me.lblSysBootUpDt.Text = "    "
        Me.lblSysBootUpDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbloversysuptm
        '
        Me.lbloversysuptm.AutoSize = True
        Me.lbloversysuptm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloversysuptm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloversysuptm.ForeColor = System.Drawing.Color.Black
        Me.lbloversysuptm.Location = New System.Drawing.Point(4, 26)
        Me.lbloversysuptm.Margin = New System.Windows.Forms.Padding(4)
        Me.lbloversysuptm.Name = "lbloversysuptm"
        Me.lbloversysuptm.Size = New System.Drawing.Size(107, 14)
        Me.lbloversysuptm.TabIndex = 34
        Me.lbloversysuptm.Text = "System Uptime:"
        Me.lbloversysuptm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysUptime
        '
        Me.lblSysUptime.AutoEllipsis = True
        Me.lblSysUptime.AutoSize = True
        Me.lblSysUptime.BackColor = System.Drawing.Color.Transparent
        Me.lblSysUptime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSysUptime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysUptime.ForeColor = System.Drawing.Color.Black
        Me.lblSysUptime.Location = New System.Drawing.Point(119, 26)
        Me.lblSysUptime.Margin = New System.Windows.Forms.Padding(4)
        Me.lblSysUptime.Name = "lblSysUptime"
        Me.lblSysUptime.Size = New System.Drawing.Size(23, 14)
        Me.lblSysUptime.TabIndex = 35
        Me.lblSysUptime.Text = "    "
        Me.lblSysUptime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblover1
        '
        Me.lblover1.AutoSize = True
        Me.lblover1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblover1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.lblover1.Location = New System.Drawing.Point(33, 13)
        Me.lblover1.Name = "lblover1"
        Me.lblover1.Size = New System.Drawing.Size(268, 19)
        Me.lblover1.TabIndex = 75
        Me.lblover1.Text = "View overview about your Computer"
        '
        'tmrsysuptm
        '
        '
        'lblreftooltip
        '
        Me.lblreftooltip.AutoSize = True
        Me.lblreftooltip.Location = New System.Drawing.Point(375, 334)
        Me.lblreftooltip.Name = "lblreftooltip"
        Me.lblreftooltip.Size = New System.Drawing.Size(116, 13)
        Me.lblreftooltip.TabIndex = 77
        Me.lblreftooltip.Text = "Refresh Internet Status"
        Me.lblreftooltip.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(353, 331)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 76
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(128, 264)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(470, 1)
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(504, 173)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(85, 85)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'bordermotherbrd
        '
        Me.bordermotherbrd.Image = CType(resources.GetObject("bordermotherbrd.Image"), System.Drawing.Image)
        Me.bordermotherbrd.Location = New System.Drawing.Point(128, 160)
        Me.bordermotherbrd.Name = "bordermotherbrd"
        Me.bordermotherbrd.Size = New System.Drawing.Size(470, 1)
        Me.bordermotherbrd.TabIndex = 69
        Me.bordermotherbrd.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(504, 69)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(85, 85)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 67
        Me.PictureBox2.TabStop = False
        '
        'borderoper
        '
        Me.borderoper.Image = CType(resources.GetObject("borderoper.Image"), System.Drawing.Image)
        Me.borderoper.Location = New System.Drawing.Point(168, 56)
        Me.borderoper.Name = "borderoper"
        Me.borderoper.Size = New System.Drawing.Size(430, 1)
        Me.borderoper.TabIndex = 65
        Me.borderoper.TabStop = False
        '
        'BGWRInternet
        '
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.lbloverexternip, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblIPAddress, 1, 0)
        Me.TableLayoutPanel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(34, 351)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(145, 22)
        Me.TableLayoutPanel4.TabIndex = 75
        '
        'lbloverexternip
        '
        Me.lbloverexternip.AutoSize = True
        Me.lbloverexternip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbloverexternip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloverexternip.ForeColor = System.Drawing.Color.Black
        Me.lbloverexternip.Location = New System.Drawing.Point(4, 4)
        Me.lbloverexternip.Margin = New System.Windows.Forms.Padding(4)
        Me.lbloverexternip.Name = "lbloverexternip"
        Me.lbloverexternip.Size = New System.Drawing.Size(106, 14)
        Me.lbloverexternip.TabIndex = 28
        Me.lbloverexternip.Text = "External IP:         "
        Me.lbloverexternip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIPAddress
        '
        Me.lblIPAddress.AutoEllipsis = True
        Me.lblIPAddress.AutoSize = True
        Me.lblIPAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblIPAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIPAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIPAddress.ForeColor = System.Drawing.Color.Black
        Me.lblIPAddress.Location = New System.Drawing.Point(118, 4)
        Me.lblIPAddress.Margin = New System.Windows.Forms.Padding(4)
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Size = New System.Drawing.Size(23, 14)
        Me.lblIPAddress.TabIndex = 29
        Me.lblIPAddress.Text = "    "
        Me.lblIPAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 387)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 19)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Ram and Processor Usage"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(128, 397)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(470, 1)
        Me.PictureBox5.TabIndex = 78
        Me.PictureBox5.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(108, 417)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(207, 12)
        Me.ProgressBar1.TabIndex = 80
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(108, 447)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(207, 13)
        Me.ProgressBar2.TabIndex = 81
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 416)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 14)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Ram:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(38, 447)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Processor:"
        '
        'lblrmper
        '
        Me.lblrmper.AutoSize = True
        Me.lblrmper.Location = New System.Drawing.Point(321, 417)
        Me.lblrmper.Name = "lblrmper"
        Me.lblrmper.Size = New System.Drawing.Size(27, 13)
        Me.lblrmper.TabIndex = 84
        Me.lblrmper.Text = "99%"
        '
        'lblproper
        '
        Me.lblproper.AutoSize = True
        Me.lblproper.Location = New System.Drawing.Point(321, 447)
        Me.lblproper.Name = "lblproper"
        Me.lblproper.Size = New System.Drawing.Size(27, 13)
        Me.lblproper.TabIndex = 85
        Me.lblproper.Text = "99%"
        '
        'perCPU
        '
        Me.perCPU.CategoryName = "Processor"
        Me.perCPU.CounterName = "% Processor Time"
        Me.perCPU.InstanceName = "_Total"
        '
        'tmrCPU
        '
        Me.tmrCPU.Interval = 1000
        '
        'tmrRM
        '
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(504, 289)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(85, 85)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 86
        Me.PictureBox6.TabStop = False
        '
        'Overview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.lblproper)
        Me.Controls.Add(Me.lblrmper)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.lblreftooltip)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.lblover1)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.lblovermis)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblovermtherundpro)
        Me.Controls.Add(Me.bordermotherbrd)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lbloveroper)
        Me.Controls.Add(Me.borderoper)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Name = "Overview"
        Me.Size = New System.Drawing.Size(614, 482)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bordermotherbrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borderoper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCPU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOSEdition As System.Windows.Forms.Label
    Friend WithEvents lblovermanufa As System.Windows.Forms.Label
    Friend WithEvents lblOSManufac As System.Windows.Forms.Label
    Friend WithEvents lbloveroper As System.Windows.Forms.Label
    Friend WithEvents borderoper As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblOsServicePck As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblovermtherundpro As System.Windows.Forms.Label
    Friend WithEvents bordermotherbrd As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbloverpro As System.Windows.Forms.Label
    Friend WithEvents lblprocessornm As System.Windows.Forms.Label
    Friend WithEvents lblovermomanu As System.Windows.Forms.Label
    Friend WithEvents lblMoManu As System.Windows.Forms.Label
    Friend WithEvents lblovermomo As System.Windows.Forms.Label
    Friend WithEvents lblMoModel As System.Windows.Forms.Label
    Friend WithEvents lblovermis As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbloverlstbtupdt As System.Windows.Forms.Label
    Friend WithEvents lblSysBootUpDt As System.Windows.Forms.Label
    Friend WithEvents lbloversysuptm As System.Windows.Forms.Label
    Friend WithEvents lblSysUptime As System.Windows.Forms.Label
    Friend WithEvents lblover1 As System.Windows.Forms.Label
    Friend WithEvents tmrsysuptm As System.Windows.Forms.Timer
    Friend WithEvents lbloverinter As System.Windows.Forms.Label
    Friend WithEvents lblInternet As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblreftooltip As System.Windows.Forms.Label
    Friend WithEvents BGWRInternet As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbloverexternip As System.Windows.Forms.Label
    Friend WithEvents lblIPAddress As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblrmper As System.Windows.Forms.Label
    Friend WithEvents lblproper As System.Windows.Forms.Label
    Friend WithEvents perCPU As System.Diagnostics.PerformanceCounter
    Friend WithEvents tmrCPU As System.Windows.Forms.Timer
    Friend WithEvents tmrRM As System.Windows.Forms.Timer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

End Class
