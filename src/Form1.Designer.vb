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
        Me.btnSendEmail = New System.Windows.Forms.Button
        Me.btnPrintReport = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtF13 = New System.Windows.Forms.TextBox
        Me.txtH13 = New System.Windows.Forms.TextBox
        Me.txtG13 = New System.Windows.Forms.TextBox
        Me.txtE13 = New System.Windows.Forms.TextBox
        Me.txtD13 = New System.Windows.Forms.TextBox
        Me.txtC13 = New System.Windows.Forms.TextBox
        Me.txtB13 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtD17 = New System.Windows.Forms.TextBox
        Me.txtE17 = New System.Windows.Forms.TextBox
        Me.txtC17 = New System.Windows.Forms.TextBox
        Me.txtB17 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtF24 = New System.Windows.Forms.TextBox
        Me.txtE24 = New System.Windows.Forms.TextBox
        Me.txtD24 = New System.Windows.Forms.TextBox
        Me.txtC24 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtF27 = New System.Windows.Forms.TextBox
        Me.txtE27 = New System.Windows.Forms.TextBox
        Me.txtD27 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnPersonalInformation = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtC2 = New System.Windows.Forms.TextBox
        Me.txtD2 = New System.Windows.Forms.TextBox
        Me.txtE2 = New System.Windows.Forms.TextBox
        Me.txtF2 = New System.Windows.Forms.TextBox
        Me.txtG2 = New System.Windows.Forms.TextBox
        Me.txtH2 = New System.Windows.Forms.TextBox
        Me.txtC8 = New System.Windows.Forms.TextBox
        Me.txtD8 = New System.Windows.Forms.TextBox
        Me.txtE8 = New System.Windows.Forms.TextBox
        Me.txtF8 = New System.Windows.Forms.TextBox
        Me.txtC3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtB2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtA2 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtB8 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVisitWebsite = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtphone = New System.Windows.Forms.TextBox
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblVisitWebsite = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Location = New System.Drawing.Point(482, 638)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(131, 37)
        Me.btnSendEmail.TabIndex = 65
        Me.btnSendEmail.Text = "Send E-mail"
        Me.btnSendEmail.UseVisualStyleBackColor = True
        Me.btnSendEmail.Visible = False
        '
        'btnPrintReport
        '
        Me.btnPrintReport.Location = New System.Drawing.Point(528, 632)
        Me.btnPrintReport.Name = "btnPrintReport"
        Me.btnPrintReport.Size = New System.Drawing.Size(131, 37)
        Me.btnPrintReport.TabIndex = 66
        Me.btnPrintReport.Text = "Print Report"
        Me.btnPrintReport.UseVisualStyleBackColor = True
        Me.btnPrintReport.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.txtF13)
        Me.GroupBox2.Controls.Add(Me.txtH13)
        Me.GroupBox2.Controls.Add(Me.txtG13)
        Me.GroupBox2.Controls.Add(Me.txtE13)
        Me.GroupBox2.Controls.Add(Me.txtD13)
        Me.GroupBox2.Controls.Add(Me.txtC13)
        Me.GroupBox2.Controls.Add(Me.txtB13)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 334)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(996, 84)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Product Value"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(89, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "$"
        '
        'txtF13
        '
        Me.txtF13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtF13.Location = New System.Drawing.Point(564, 45)
        Me.txtF13.Name = "txtF13"
        Me.txtF13.ReadOnly = True
        Me.txtF13.Size = New System.Drawing.Size(131, 20)
        Me.txtF13.TabIndex = 76
        Me.txtF13.TabStop = False
        Me.txtF13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtH13
        '
        Me.txtH13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtH13.Location = New System.Drawing.Point(843, 45)
        Me.txtH13.Name = "txtH13"
        Me.txtH13.ReadOnly = True
        Me.txtH13.Size = New System.Drawing.Size(143, 20)
        Me.txtH13.TabIndex = 75
        Me.txtH13.TabStop = False
        Me.txtH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG13
        '
        Me.txtG13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtG13.Location = New System.Drawing.Point(704, 45)
        Me.txtG13.Name = "txtG13"
        Me.txtG13.ReadOnly = True
        Me.txtG13.Size = New System.Drawing.Size(131, 20)
        Me.txtG13.TabIndex = 74
        Me.txtG13.TabStop = False
        Me.txtG13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE13
        '
        Me.txtE13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtE13.Location = New System.Drawing.Point(426, 45)
        Me.txtE13.Name = "txtE13"
        Me.txtE13.ReadOnly = True
        Me.txtE13.Size = New System.Drawing.Size(131, 20)
        Me.txtE13.TabIndex = 73
        Me.txtE13.TabStop = False
        Me.txtE13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD13
        '
        Me.txtD13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtD13.Location = New System.Drawing.Point(287, 45)
        Me.txtD13.Name = "txtD13"
        Me.txtD13.ReadOnly = True
        Me.txtD13.Size = New System.Drawing.Size(131, 20)
        Me.txtD13.TabIndex = 72
        Me.txtD13.TabStop = False
        Me.txtD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC13
        '
        Me.txtC13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtC13.Location = New System.Drawing.Point(149, 45)
        Me.txtC13.Name = "txtC13"
        Me.txtC13.ReadOnly = True
        Me.txtC13.Size = New System.Drawing.Size(131, 20)
        Me.txtC13.TabIndex = 71
        Me.txtC13.TabStop = False
        Me.txtC13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB13
        '
        Me.txtB13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtB13.Location = New System.Drawing.Point(9, 45)
        Me.txtB13.Name = "txtB13"
        Me.txtB13.ReadOnly = True
        Me.txtB13.Size = New System.Drawing.Size(131, 20)
        Me.txtB13.TabIndex = 70
        Me.txtB13.TabStop = False
        Me.txtB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(843, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 13)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = "TTL# of Items to Reach DPA"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(704, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 13)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "Target Items per Year"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(564, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(117, 13)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "Target Items per Month"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(426, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 13)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "Target Items per Week"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(287, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 13)
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "Target Items per Hour"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(149, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Target Items per Day"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Product Value"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtD17)
        Me.GroupBox3.Controls.Add(Me.txtE17)
        Me.GroupBox3.Controls.Add(Me.txtC17)
        Me.GroupBox3.Controls.Add(Me.txtB17)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 426)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(577, 79)
        Me.GroupBox3.TabIndex = 70
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Base value"
        '
        'txtD17
        '
        Me.txtD17.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtD17.Location = New System.Drawing.Point(293, 43)
        Me.txtD17.Name = "txtD17"
        Me.txtD17.ReadOnly = True
        Me.txtD17.Size = New System.Drawing.Size(131, 20)
        Me.txtD17.TabIndex = 60
        Me.txtD17.TabStop = False
        Me.txtD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE17
        '
        Me.txtE17.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtE17.Location = New System.Drawing.Point(432, 43)
        Me.txtE17.Name = "txtE17"
        Me.txtE17.ReadOnly = True
        Me.txtE17.Size = New System.Drawing.Size(131, 20)
        Me.txtE17.TabIndex = 61
        Me.txtE17.TabStop = False
        Me.txtE17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC17
        '
        Me.txtC17.Location = New System.Drawing.Point(149, 43)
        Me.txtC17.MaxLength = 20
        Me.txtC17.Name = "txtC17"
        Me.txtC17.Size = New System.Drawing.Size(131, 20)
        Me.txtC17.TabIndex = 10
        Me.txtC17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB17
        '
        Me.txtB17.Location = New System.Drawing.Point(7, 43)
        Me.txtB17.MaxLength = 20
        Me.txtB17.Name = "txtB17"
        Me.txtB17.Size = New System.Drawing.Size(131, 20)
        Me.txtB17.TabIndex = 9
        Me.txtB17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(432, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 13)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "PV after Commission"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(293, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Commission/Sale    $"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(149, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 13)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "Commission %"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 13)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Base Product Value"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtF24)
        Me.GroupBox4.Controls.Add(Me.txtE24)
        Me.GroupBox4.Controls.Add(Me.txtD24)
        Me.GroupBox4.Controls.Add(Me.txtC24)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 513)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(577, 82)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Target Work"
        '
        'txtF24
        '
        Me.txtF24.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtF24.Location = New System.Drawing.Point(432, 46)
        Me.txtF24.Name = "txtF24"
        Me.txtF24.ReadOnly = True
        Me.txtF24.Size = New System.Drawing.Size(131, 20)
        Me.txtF24.TabIndex = 65
        Me.txtF24.TabStop = False
        Me.txtF24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE24
        '
        Me.txtE24.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtE24.Location = New System.Drawing.Point(293, 46)
        Me.txtE24.Name = "txtE24"
        Me.txtE24.ReadOnly = True
        Me.txtE24.Size = New System.Drawing.Size(131, 20)
        Me.txtE24.TabIndex = 64
        Me.txtE24.TabStop = False
        Me.txtE24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD24
        '
        Me.txtD24.Location = New System.Drawing.Point(152, 46)
        Me.txtD24.MaxLength = 20
        Me.txtD24.Name = "txtD24"
        Me.txtD24.Size = New System.Drawing.Size(131, 20)
        Me.txtD24.TabIndex = 12
        Me.txtD24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC24
        '
        Me.txtC24.Location = New System.Drawing.Point(10, 46)
        Me.txtC24.MaxLength = 20
        Me.txtC24.Name = "txtC24"
        Me.txtC24.Size = New System.Drawing.Size(131, 20)
        Me.txtC24.TabIndex = 11
        Me.txtC24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(432, 30)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(133, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Target Work Hours/Month"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(293, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 13)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Target Work Hours/Week"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(152, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 13)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "Target Work Days/Week"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Target Work Hours"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtF27)
        Me.GroupBox5.Controls.Add(Me.txtE27)
        Me.GroupBox5.Controls.Add(Me.txtD27)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 604)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(577, 70)
        Me.GroupBox5.TabIndex = 72
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Target per year"
        '
        'txtF27
        '
        Me.txtF27.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtF27.Location = New System.Drawing.Point(391, 39)
        Me.txtF27.Name = "txtF27"
        Me.txtF27.ReadOnly = True
        Me.txtF27.Size = New System.Drawing.Size(167, 20)
        Me.txtF27.TabIndex = 66
        Me.txtF27.TabStop = False
        Me.txtF27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE27
        '
        Me.txtE27.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtE27.Location = New System.Drawing.Point(204, 39)
        Me.txtE27.Name = "txtE27"
        Me.txtE27.ReadOnly = True
        Me.txtE27.Size = New System.Drawing.Size(167, 20)
        Me.txtE27.TabIndex = 65
        Me.txtE27.TabStop = False
        Me.txtE27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD27
        '
        Me.txtD27.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtD27.Location = New System.Drawing.Point(14, 39)
        Me.txtD27.Name = "txtD27"
        Me.txtD27.ReadOnly = True
        Me.txtD27.Size = New System.Drawing.Size(167, 20)
        Me.txtD27.TabIndex = 64
        Me.txtD27.TabStop = False
        Me.txtD27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(391, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(132, 13)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "ADJ Pay/Hour Worked   $"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(204, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(125, 13)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Target Work Hours/Year"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(121, 13)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "Target Work Days/Year"
        '
        'btnPersonalInformation
        '
        Me.btnPersonalInformation.Location = New System.Drawing.Point(458, 604)
        Me.btnPersonalInformation.Name = "btnPersonalInformation"
        Me.btnPersonalInformation.Size = New System.Drawing.Size(119, 37)
        Me.btnPersonalInformation.TabIndex = 73
        Me.btnPersonalInformation.Text = "Persnol Information"
        Me.btnPersonalInformation.UseVisualStyleBackColor = True
        Me.btnPersonalInformation.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(215, 77)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 61
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Work Days in a Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Weeks in a Year"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(372, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Months in a Year"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(372, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Hours in a Day"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(372, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Weeks in a Month"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(372, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "Days in a Week"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(688, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "DPA per year"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(688, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 13)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "Pay per Day (365)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(688, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Pay per Week"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(688, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Pay per Month"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(688, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 13)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Pay per Hour (continuous)"
        '
        'txtC2
        '
        Me.txtC2.BackColor = System.Drawing.Color.White
        Me.txtC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2.Location = New System.Drawing.Point(155, 101)
        Me.txtC2.MaxLength = 20
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(131, 20)
        Me.txtC2.TabIndex = 2
        Me.txtC2.Tag = ""
        Me.txtC2.Text = "365"
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD2
        '
        Me.txtD2.BackColor = System.Drawing.Color.White
        Me.txtD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD2.Location = New System.Drawing.Point(155, 172)
        Me.txtD2.MaxLength = 20
        Me.txtD2.Name = "txtD2"
        Me.txtD2.ReadOnly = True
        Me.txtD2.Size = New System.Drawing.Size(131, 20)
        Me.txtD2.TabIndex = 4
        Me.txtD2.Text = "52"
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE2
        '
        Me.txtE2.BackColor = System.Drawing.Color.White
        Me.txtE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE2.Location = New System.Drawing.Point(482, 21)
        Me.txtE2.MaxLength = 20
        Me.txtE2.Name = "txtE2"
        Me.txtE2.ReadOnly = True
        Me.txtE2.Size = New System.Drawing.Size(131, 20)
        Me.txtE2.TabIndex = 5
        Me.txtE2.Text = "12"
        Me.txtE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF2
        '
        Me.txtF2.BackColor = System.Drawing.Color.White
        Me.txtF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.Location = New System.Drawing.Point(482, 65)
        Me.txtF2.MaxLength = 20
        Me.txtF2.Name = "txtF2"
        Me.txtF2.ReadOnly = True
        Me.txtF2.Size = New System.Drawing.Size(131, 20)
        Me.txtF2.TabIndex = 6
        Me.txtF2.Text = "24"
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG2
        '
        Me.txtG2.BackColor = System.Drawing.Color.White
        Me.txtG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2.Location = New System.Drawing.Point(482, 101)
        Me.txtG2.MaxLength = 20
        Me.txtG2.Name = "txtG2"
        Me.txtG2.ReadOnly = True
        Me.txtG2.Size = New System.Drawing.Size(131, 20)
        Me.txtG2.TabIndex = 7
        Me.txtG2.Text = "4"
        Me.txtG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtH2
        '
        Me.txtH2.BackColor = System.Drawing.Color.White
        Me.txtH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH2.Location = New System.Drawing.Point(482, 136)
        Me.txtH2.MaxLength = 20
        Me.txtH2.Name = "txtH2"
        Me.txtH2.ReadOnly = True
        Me.txtH2.Size = New System.Drawing.Size(131, 20)
        Me.txtH2.TabIndex = 8
        Me.txtH2.Text = "7"
        Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC8
        '
        Me.txtC8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC8.Location = New System.Drawing.Point(830, 61)
        Me.txtC8.Name = "txtC8"
        Me.txtC8.ReadOnly = True
        Me.txtC8.Size = New System.Drawing.Size(131, 20)
        Me.txtC8.TabIndex = 86
        Me.txtC8.TabStop = False
        Me.txtC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD8
        '
        Me.txtD8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD8.Location = New System.Drawing.Point(830, 101)
        Me.txtD8.Name = "txtD8"
        Me.txtD8.ReadOnly = True
        Me.txtD8.Size = New System.Drawing.Size(131, 20)
        Me.txtD8.TabIndex = 87
        Me.txtD8.TabStop = False
        Me.txtD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE8
        '
        Me.txtE8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE8.Location = New System.Drawing.Point(830, 136)
        Me.txtE8.Name = "txtE8"
        Me.txtE8.ReadOnly = True
        Me.txtE8.Size = New System.Drawing.Size(131, 20)
        Me.txtE8.TabIndex = 88
        Me.txtE8.TabStop = False
        Me.txtE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF8
        '
        Me.txtF8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF8.Location = New System.Drawing.Point(830, 172)
        Me.txtF8.Name = "txtF8"
        Me.txtF8.ReadOnly = True
        Me.txtF8.Size = New System.Drawing.Size(131, 20)
        Me.txtF8.TabIndex = 89
        Me.txtF8.TabStop = False
        Me.txtF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC3
        '
        Me.txtC3.BackColor = System.Drawing.Color.White
        Me.txtC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3.Location = New System.Drawing.Point(155, 136)
        Me.txtC3.MaxLength = 20
        Me.txtC3.Name = "txtC3"
        Me.txtC3.Size = New System.Drawing.Size(131, 20)
        Me.txtC3.TabIndex = 3
        Me.txtC3.Text = "240"
        Me.txtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "DreamPlan Amount"
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.Color.White
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB2.Location = New System.Drawing.Point(155, 61)
        Me.txtB2.MaxLength = 20
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(131, 20)
        Me.txtB2.TabIndex = 1
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Total Time Frame (years)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(143, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "$"
        '
        'txtA2
        '
        Me.txtA2.BackColor = System.Drawing.Color.White
        Me.txtA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(155, 21)
        Me.txtA2.MaxLength = 20
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(131, 20)
        Me.txtA2.TabIndex = 0
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(817, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 91
        Me.Label33.Text = "$"
        '
        'txtB8
        '
        Me.txtB8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB8.Location = New System.Drawing.Point(830, 21)
        Me.txtB8.Name = "txtB8"
        Me.txtB8.ReadOnly = True
        Me.txtB8.Size = New System.Drawing.Size(131, 20)
        Me.txtB8.TabIndex = 85
        Me.txtB8.TabStop = False
        Me.txtB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(817, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "$"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(817, 105)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 93
        Me.Label35.Text = "$"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(817, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 13)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "$"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtB8)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.txtA2)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtB2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtC3)
        Me.GroupBox1.Controls.Add(Me.txtF8)
        Me.GroupBox1.Controls.Add(Me.txtE8)
        Me.GroupBox1.Controls.Add(Me.txtD8)
        Me.GroupBox1.Controls.Add(Me.txtC8)
        Me.GroupBox1.Controls.Add(Me.txtH2)
        Me.GroupBox1.Controls.Add(Me.txtG2)
        Me.GroupBox1.Controls.Add(Me.txtF2)
        Me.GroupBox1.Controls.Add(Me.txtE2)
        Me.GroupBox1.Controls.Add(Me.txtD2)
        Me.GroupBox1.Controls.Add(Me.txtC2)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(996, 208)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Plan Amount"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(817, 176)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 13)
        Me.Label37.TabIndex = 95
        Me.Label37.Text = "$"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1028, 24)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.ToolStripSeparator1, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuAbout, Me.ToolStripSeparator3, Me.mnuVisitWebsite, Me.ToolStripSeparator4, Me.mnuExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuNew
        '
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(188, 22)
        Me.mnuNew.Text = "New"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(185, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(188, 22)
        Me.mnuPrint.Text = "Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(185, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(188, 22)
        Me.mnuAbout.Text = "About"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(185, 6)
        '
        'mnuVisitWebsite
        '
        Me.mnuVisitWebsite.Name = "mnuVisitWebsite"
        Me.mnuVisitWebsite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.mnuVisitWebsite.Size = New System.Drawing.Size(188, 22)
        Me.mnuVisitWebsite.Text = "Visit Website"
        Me.mnuVisitWebsite.ToolTipText = "http://www.futurenow.example"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(185, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(188, 22)
        Me.mnuExit.Text = "Exit"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtphone)
        Me.GroupBox6.Controls.Add(Me.txtemail)
        Me.GroupBox6.Controls.Add(Me.txtAddress)
        Me.GroupBox6.Controls.Add(Me.txtName)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Location = New System.Drawing.Point(600, 426)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(408, 252)
        Me.GroupBox6.TabIndex = 75
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Personal Information"
        '
        'txtphone
        '
        Me.txtphone.Location = New System.Drawing.Point(72, 207)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.Size = New System.Drawing.Size(311, 20)
        Me.txtphone.TabIndex = 15
        '
        'txtemail
        '
        Me.txtemail.BackColor = System.Drawing.Color.LightGray
        Me.txtemail.Location = New System.Drawing.Point(72, 171)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(311, 20)
        Me.txtemail.TabIndex = 14
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(72, 63)
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(311, 94)
        Me.txtAddress.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.LightGray
        Me.txtName.Location = New System.Drawing.Point(72, 27)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(311, 20)
        Me.txtName.TabIndex = 12
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(11, 211)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 13)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Phone"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(11, 175)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "Email"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(11, 63)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Address"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(11, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "Name"
        '
        'lblVisitWebsite
        '
        Me.lblVisitWebsite.AutoSize = True
        Me.lblVisitWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVisitWebsite.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisitWebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.lblVisitWebsite.Location = New System.Drawing.Point(12, 681)
        Me.lblVisitWebsite.Name = "lblVisitWebsite"
        Me.lblVisitWebsite.Size = New System.Drawing.Size(278, 16)
        Me.lblVisitWebsite.TabIndex = 77
        Me.lblVisitWebsite.Text = "Visit Website: www.futurenow.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.Controls.Add(Me.lblVisitWebsite)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.btnPersonalInformation)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnPrintReport)
        Me.Controls.Add(Me.btnSendEmail)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Future Now"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSendEmail As System.Windows.Forms.Button
    Friend WithEvents btnPrintReport As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtF13 As System.Windows.Forms.TextBox
    Friend WithEvents txtH13 As System.Windows.Forms.TextBox
    Friend WithEvents txtG13 As System.Windows.Forms.TextBox
    Friend WithEvents txtE13 As System.Windows.Forms.TextBox
    Friend WithEvents txtD13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC13 As System.Windows.Forms.TextBox
    Friend WithEvents txtB13 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtE17 As System.Windows.Forms.TextBox
    Friend WithEvents txtD17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC17 As System.Windows.Forms.TextBox
    Friend WithEvents txtB17 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtF24 As System.Windows.Forms.TextBox
    Friend WithEvents txtE24 As System.Windows.Forms.TextBox
    Friend WithEvents txtD24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC24 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtF27 As System.Windows.Forms.TextBox
    Friend WithEvents txtE27 As System.Windows.Forms.TextBox
    Friend WithEvents txtD27 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnPersonalInformation As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtG2 As System.Windows.Forms.TextBox
    Friend WithEvents txtH2 As System.Windows.Forms.TextBox
    Friend WithEvents txtC8 As System.Windows.Forms.TextBox
    Friend WithEvents txtD8 As System.Windows.Forms.TextBox
    Friend WithEvents txtE8 As System.Windows.Forms.TextBox
    Friend WithEvents txtF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtB8 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVisitWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtphone As System.Windows.Forms.TextBox
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblVisitWebsite As System.Windows.Forms.Label

End Class
