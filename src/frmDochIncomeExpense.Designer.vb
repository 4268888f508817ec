Partial Class frmDochIncomeExpense
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDochIncomeExpense))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblPeula = New System.Windows.Forms.Label
        Me.btnShow = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFrom = New System.Windows.Forms.DateTimePicker
        Me.txtTo = New System.Windows.Forms.DateTimePicker
        Me.btnVideo = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnBitul = New System.Windows.Forms.Button
        Me.pnlCheshbonBankDetails = New System.Windows.Forms.Panel
        Me.txtPtichaDate = New System.Windows.Forms.DateTimePicker
        Me.txtItratPticha = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCheshbonNum = New System.Windows.Forms.TextBox
        Me.txtSnifNum = New System.Windows.Forms.TextBox
        Me.txtBankNum = New System.Windows.Forms.TextBox
        Me.btnCheshbonBankDetailsUpdate = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.dtgTakbulim = New System.Windows.Forms.DataGridView
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblSachSchumTakbulim = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblSachSchumHotzaa = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.dtgHotzaot = New System.Windows.Forms.DataGridView
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblSikumKolel = New System.Windows.Forms.Label
        Me.lblRemarkDoch = New System.Windows.Forms.Label
        Me.pnlSikumHotzaot = New System.Windows.Forms.Panel
        Me.lblOutKamutHbankait = New System.Windows.Forms.Label
        Me.lblOutSachHbankait = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblOutKamutTcheshbon = New System.Windows.Forms.Label
        Me.lblOutKamutKeva = New System.Windows.Forms.Label
        Me.lblOutKamutAshray = New System.Windows.Forms.Label
        Me.lblOutKamutChecks = New System.Windows.Forms.Label
        Me.lblOutSachTcheshbon = New System.Windows.Forms.Label
        Me.lblOutSachKeva = New System.Windows.Forms.Label
        Me.lblOutSachAshray = New System.Windows.Forms.Label
        Me.lblOutSachChecks = New System.Windows.Forms.Label
        Me.lblOutSachMezuman = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pnlSikumTakbulim = New System.Windows.Forms.Panel
        Me.lblIncomeKamutHbankait = New System.Windows.Forms.Label
        Me.lblIncomeSachHbankait = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblIncomeKamutKeva = New System.Windows.Forms.Label
        Me.lblIncomeKamutAshray = New System.Windows.Forms.Label
        Me.lblIncomeKamutChecks = New System.Windows.Forms.Label
        Me.lblIncomeSachKeva = New System.Windows.Forms.Label
        Me.lblIncomeSachAshray = New System.Windows.Forms.Label
        Me.lblIncomeSachChecks = New System.Windows.Forms.Label
        Me.lblIncomeSachMezuman = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.dtgSikum = New System.Windows.Forms.DataGridView
        Me.tlpHotzaot = New System.Windows.Forms.TableLayoutPanel
        Me.tlpTakbulim = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheshbonBankDetails.SuspendLayout()
        CType(Me.dtgTakbulim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgHotzaot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSikumHotzaot.SuspendLayout()
        Me.pnlSikumTakbulim.SuspendLayout()
        CType(Me.dtgSikum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpHotzaot.SuspendLayout()
        Me.tlpTakbulim.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.kdeprint_testprinter
        Me.PictureBox2.Location = New System.Drawing.Point(23, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 306
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.kdeprint_testprinter
        Me.PictureBox1.Location = New System.Drawing.Point(843, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 305
        Me.PictureBox1.TabStop = False
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(117, 21)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(666, 23)
        Me.lblPeula.TabIndex = 304
        Me.lblPeula.Text = "דו""ח הכנסות הוצאות"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnShow
        '
        Me.btnShow.BackColor = System.Drawing.Color.Transparent
        Me.btnShow.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow.FlatAppearance.BorderSize = 0
        Me.btnShow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnShow.ForeColor = System.Drawing.Color.Lavender
        Me.btnShow.Image = My.Resources.Resources.Sales_report_32
        Me.btnShow.Location = New System.Drawing.Point(3, 3)
        Me.btnShow.Name = "btnShow"
        Me.TableLayoutPanel2.SetRowSpan(Me.btnShow, 2)
        Me.btnShow.Size = New System.Drawing.Size(74, 66)
        Me.btnShow.TabIndex = 324
        Me.btnShow.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightCyan
        Me.Label2.Location = New System.Drawing.Point(83, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 36)
        Me.Label2.TabIndex = 323
        Me.Label2.Text = "עד תאריך:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCyan
        Me.Label1.Location = New System.Drawing.Point(177, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 36)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "מתאריך:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtFrom
        '
        Me.txtFrom.CustomFormat = "dd/MM/yyyy"
        Me.txtFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFrom.Location = New System.Drawing.Point(177, 39)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.RightToLeftLayout = True
        Me.txtFrom.Size = New System.Drawing.Size(88, 20)
        Me.txtFrom.TabIndex = 321
        '
        'txtTo
        '
        Me.txtTo.CustomFormat = "dd/MM/yyyy"
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtTo.Location = New System.Drawing.Point(83, 39)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.RightToLeftLayout = True
        Me.txtTo.Size = New System.Drawing.Size(88, 20)
        Me.txtTo.TabIndex = 320
        '
        'btnVideo
        '
        Me.btnVideo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnVideo.BackColor = System.Drawing.Color.Transparent
        Me.btnVideo.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideo.FlatAppearance.BorderSize = 0
        Me.btnVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.Lavender
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
        Me.btnVideo.Location = New System.Drawing.Point(71, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 335
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPrint.Enabled = False
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Lavender
        Me.btnPrint.Image = My.Resources.Resources.printer_2
        Me.btnPrint.Location = New System.Drawing.Point(130, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(53, 72)
        Me.btnPrint.TabIndex = 334
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnBitul
        '
        Me.btnBitul.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBitul.BackColor = System.Drawing.Color.Transparent
        Me.btnBitul.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnBitul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBitul.FlatAppearance.BorderSize = 0
        Me.btnBitul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBitul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBitul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBitul.ForeColor = System.Drawing.Color.Lavender
        Me.btnBitul.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBitul.Location = New System.Drawing.Point(12, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 333
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'pnlCheshbonBankDetails
        '
        Me.pnlCheshbonBankDetails.BackColor = System.Drawing.Color.White
        Me.pnlCheshbonBankDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.pnlCheshbonBankDetails, 2)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtPtichaDate)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtItratPticha)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label6)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label8)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label9)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtCheshbonNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtSnifNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtBankNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.btnCheshbonBankDetailsUpdate)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label4)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label3)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label12)
        Me.pnlCheshbonBankDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCheshbonBankDetails.Location = New System.Drawing.Point(3, 17)
        Me.pnlCheshbonBankDetails.Name = "pnlCheshbonBankDetails"
        Me.pnlCheshbonBankDetails.Size = New System.Drawing.Size(217, 256)
        Me.pnlCheshbonBankDetails.TabIndex = 336
        '
        'txtPtichaDate
        '
        Me.txtPtichaDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPtichaDate.CustomFormat = "dd/MM/yyyy"
        Me.txtPtichaDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPtichaDate.Location = New System.Drawing.Point(7, 139)
        Me.txtPtichaDate.Name = "txtPtichaDate"
        Me.txtPtichaDate.RightToLeftLayout = True
        Me.txtPtichaDate.Size = New System.Drawing.Size(83, 20)
        Me.txtPtichaDate.TabIndex = 349
        '
        'txtItratPticha
        '
        Me.txtItratPticha.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtItratPticha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtItratPticha.Location = New System.Drawing.Point(7, 165)
        Me.txtItratPticha.MaxLength = 9
        Me.txtItratPticha.Name = "txtItratPticha"
        Me.txtItratPticha.Size = New System.Drawing.Size(83, 20)
        Me.txtItratPticha.TabIndex = 348
        Me.txtItratPticha.Text = "123"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(78, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 14)
        Me.Label6.TabIndex = 347
        Me.Label6.Text = "יתרת פתיחה"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(96, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 14)
        Me.Label8.TabIndex = 346
        Me.Label8.Text = "סכום:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(96, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 14)
        Me.Label9.TabIndex = 345
        Me.Label9.Text = "תאריך יתרת פתיחה:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCheshbonNum
        '
        Me.txtCheshbonNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCheshbonNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheshbonNum.Location = New System.Drawing.Point(25, 66)
        Me.txtCheshbonNum.MaxLength = 9
        Me.txtCheshbonNum.Name = "txtCheshbonNum"
        Me.txtCheshbonNum.Size = New System.Drawing.Size(86, 20)
        Me.txtCheshbonNum.TabIndex = 343
        Me.txtCheshbonNum.Text = "12345678955"
        '
        'txtSnifNum
        '
        Me.txtSnifNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSnifNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSnifNum.Location = New System.Drawing.Point(57, 35)
        Me.txtSnifNum.MaxLength = 9
        Me.txtSnifNum.Name = "txtSnifNum"
        Me.txtSnifNum.Size = New System.Drawing.Size(54, 20)
        Me.txtSnifNum.TabIndex = 342
        Me.txtSnifNum.Text = "123"
        '
        'txtBankNum
        '
        Me.txtBankNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtBankNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBankNum.Location = New System.Drawing.Point(84, 7)
        Me.txtBankNum.MaxLength = 9
        Me.txtBankNum.Name = "txtBankNum"
        Me.txtBankNum.Size = New System.Drawing.Size(27, 20)
        Me.txtBankNum.TabIndex = 341
        Me.txtBankNum.Text = "12"
        '
        'btnCheshbonBankDetailsUpdate
        '
        Me.btnCheshbonBankDetailsUpdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCheshbonBankDetailsUpdate.Location = New System.Drawing.Point(25, 199)
        Me.btnCheshbonBankDetailsUpdate.Name = "btnCheshbonBankDetailsUpdate"
        Me.btnCheshbonBankDetailsUpdate.Size = New System.Drawing.Size(149, 23)
        Me.btnCheshbonBankDetailsUpdate.TabIndex = 340
        Me.btnCheshbonBankDetailsUpdate.Text = "עדכן שינויים"
        Me.btnCheshbonBankDetailsUpdate.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(117, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 14)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "מס' חשבון:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(117, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 14)
        Me.Label3.TabIndex = 337
        Me.Label3.Text = "מס' סניף:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(117, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 14)
        Me.Label12.TabIndex = 336
        Me.Label12.Text = "מס' בנק:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgTakbulim
        '
        Me.dtgTakbulim.AllowUserToAddRows = False
        Me.dtgTakbulim.AllowUserToDeleteRows = False
        Me.dtgTakbulim.BackgroundColor = System.Drawing.Color.White
        Me.dtgTakbulim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tlpTakbulim.SetColumnSpan(Me.dtgTakbulim, 2)
        Me.dtgTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgTakbulim.Location = New System.Drawing.Point(3, 17)
        Me.dtgTakbulim.Name = "dtgTakbulim"
        Me.dtgTakbulim.Size = New System.Drawing.Size(316, 213)
        Me.dtgTakbulim.TabIndex = 337
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.tlpTakbulim.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(316, 14)
        Me.Label7.TabIndex = 340
        Me.Label7.Text = "הכנסות"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(164, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 31)
        Me.Label10.TabIndex = 341
        Me.Label10.Text = "סך הכל:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSachSchumTakbulim
        '
        Me.lblSachSchumTakbulim.AutoSize = True
        Me.lblSachSchumTakbulim.BackColor = System.Drawing.Color.Transparent
        Me.lblSachSchumTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachSchumTakbulim.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSachSchumTakbulim.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblSachSchumTakbulim.Location = New System.Drawing.Point(3, 233)
        Me.lblSachSchumTakbulim.Name = "lblSachSchumTakbulim"
        Me.lblSachSchumTakbulim.Size = New System.Drawing.Size(155, 31)
        Me.lblSachSchumTakbulim.TabIndex = 342
        Me.lblSachSchumTakbulim.Text = "0.00"
        Me.lblSachSchumTakbulim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(217, 14)
        Me.Label5.TabIndex = 343
        Me.Label5.Text = "פרטי חשבון בנק הועד"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSachSchumHotzaa
        '
        Me.lblSachSchumHotzaa.AutoSize = True
        Me.lblSachSchumHotzaa.BackColor = System.Drawing.Color.Transparent
        Me.lblSachSchumHotzaa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachSchumHotzaa.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSachSchumHotzaa.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.lblSachSchumHotzaa.Location = New System.Drawing.Point(3, 233)
        Me.lblSachSchumHotzaa.Name = "lblSachSchumHotzaa"
        Me.lblSachSchumHotzaa.Size = New System.Drawing.Size(155, 31)
        Me.lblSachSchumHotzaa.TabIndex = 347
        Me.lblSachSchumHotzaa.Text = "0.00"
        Me.lblSachSchumHotzaa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(164, 233)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 31)
        Me.Label14.TabIndex = 346
        Me.Label14.Text = "סך הכל:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.tlpHotzaot.SetColumnSpan(Me.Label15, 2)
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label15.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(315, 14)
        Me.Label15.TabIndex = 345
        Me.Label15.Text = "הוצאות"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'dtgHotzaot
        '
        Me.dtgHotzaot.AllowUserToAddRows = False
        Me.dtgHotzaot.AllowUserToDeleteRows = False
        Me.dtgHotzaot.BackgroundColor = System.Drawing.Color.White
        Me.dtgHotzaot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tlpHotzaot.SetColumnSpan(Me.dtgHotzaot, 2)
        Me.dtgHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgHotzaot.Location = New System.Drawing.Point(3, 17)
        Me.dtgHotzaot.Name = "dtgHotzaot"
        Me.dtgHotzaot.Size = New System.Drawing.Size(315, 213)
        Me.dtgHotzaot.TabIndex = 344
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(3, 317)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(217, 32)
        Me.Label16.TabIndex = 348
        Me.Label16.Text = "יתרת דו""ח כללי"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSikumKolel
        '
        Me.lblSikumKolel.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblSikumKolel, 2)
        Me.lblSikumKolel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSikumKolel.Font = New System.Drawing.Font("Narkisim", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSikumKolel.ForeColor = System.Drawing.Color.Blue
        Me.lblSikumKolel.Location = New System.Drawing.Point(3, 349)
        Me.lblSikumKolel.Name = "lblSikumKolel"
        Me.lblSikumKolel.Size = New System.Drawing.Size(217, 64)
        Me.lblSikumKolel.TabIndex = 349
        Me.lblSikumKolel.Text = "0.00"
        Me.lblSikumKolel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemarkDoch
        '
        Me.lblRemarkDoch.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblRemarkDoch, 2)
        Me.lblRemarkDoch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemarkDoch.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblRemarkDoch.ForeColor = System.Drawing.Color.Teal
        Me.lblRemarkDoch.Location = New System.Drawing.Point(3, 276)
        Me.lblRemarkDoch.Name = "lblRemarkDoch"
        Me.lblRemarkDoch.Size = New System.Drawing.Size(217, 41)
        Me.lblRemarkDoch.TabIndex = 350
        Me.lblRemarkDoch.Text = "שים לב! הדו""ח כולל יתרת פתיחה"
        Me.lblRemarkDoch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSikumHotzaot
        '
        Me.pnlSikumHotzaot.BackColor = System.Drawing.Color.Thistle
        Me.tlpHotzaot.SetColumnSpan(Me.pnlSikumHotzaot, 2)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutKamutHbankait)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachHbankait)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label26)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label27)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutKamutTcheshbon)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutKamutKeva)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutKamutAshray)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutKamutChecks)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachTcheshbon)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachKeva)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachAshray)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachChecks)
        Me.pnlSikumHotzaot.Controls.Add(Me.lblOutSachMezuman)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label24)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label19)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label20)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label21)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label22)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label17)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label18)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label13)
        Me.pnlSikumHotzaot.Controls.Add(Me.Label11)
        Me.pnlSikumHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSikumHotzaot.Location = New System.Drawing.Point(3, 267)
        Me.pnlSikumHotzaot.Name = "pnlSikumHotzaot"
        Me.pnlSikumHotzaot.Size = New System.Drawing.Size(315, 143)
        Me.pnlSikumHotzaot.TabIndex = 351
        '
        'lblOutKamutHbankait
        '
        Me.lblOutKamutHbankait.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutKamutHbankait.BackColor = System.Drawing.Color.Transparent
        Me.lblOutKamutHbankait.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutKamutHbankait.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutKamutHbankait.Location = New System.Drawing.Point(173, 109)
        Me.lblOutKamutHbankait.Name = "lblOutKamutHbankait"
        Me.lblOutKamutHbankait.Size = New System.Drawing.Size(31, 16)
        Me.lblOutKamutHbankait.TabIndex = 358
        Me.lblOutKamutHbankait.Text = "555"
        Me.lblOutKamutHbankait.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachHbankait
        '
        Me.lblOutSachHbankait.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachHbankait.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachHbankait.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachHbankait.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachHbankait.Location = New System.Drawing.Point(31, 110)
        Me.lblOutSachHbankait.Name = "lblOutSachHbankait"
        Me.lblOutSachHbankait.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachHbankait.TabIndex = 357
        Me.lblOutSachHbankait.Text = "15550.23"
        Me.lblOutSachHbankait.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(83, 110)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 14)
        Me.Label26.TabIndex = 356
        Me.Label26.Text = "סכום ה.בנקאית:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(201, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 14)
        Me.Label27.TabIndex = 355
        Me.Label27.Text = "כמות ה.בנקאית:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOutKamutTcheshbon
        '
        Me.lblOutKamutTcheshbon.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutKamutTcheshbon.BackColor = System.Drawing.Color.Transparent
        Me.lblOutKamutTcheshbon.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutKamutTcheshbon.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutKamutTcheshbon.Location = New System.Drawing.Point(173, 88)
        Me.lblOutKamutTcheshbon.Name = "lblOutKamutTcheshbon"
        Me.lblOutKamutTcheshbon.Size = New System.Drawing.Size(31, 16)
        Me.lblOutKamutTcheshbon.TabIndex = 354
        Me.lblOutKamutTcheshbon.Text = "555"
        Me.lblOutKamutTcheshbon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutKamutKeva
        '
        Me.lblOutKamutKeva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutKamutKeva.BackColor = System.Drawing.Color.Transparent
        Me.lblOutKamutKeva.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutKamutKeva.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutKamutKeva.Location = New System.Drawing.Point(173, 69)
        Me.lblOutKamutKeva.Name = "lblOutKamutKeva"
        Me.lblOutKamutKeva.Size = New System.Drawing.Size(31, 16)
        Me.lblOutKamutKeva.TabIndex = 353
        Me.lblOutKamutKeva.Text = "555"
        Me.lblOutKamutKeva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutKamutAshray
        '
        Me.lblOutKamutAshray.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutKamutAshray.BackColor = System.Drawing.Color.Transparent
        Me.lblOutKamutAshray.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutKamutAshray.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutKamutAshray.Location = New System.Drawing.Point(173, 50)
        Me.lblOutKamutAshray.Name = "lblOutKamutAshray"
        Me.lblOutKamutAshray.Size = New System.Drawing.Size(31, 16)
        Me.lblOutKamutAshray.TabIndex = 352
        Me.lblOutKamutAshray.Text = "555"
        Me.lblOutKamutAshray.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutKamutChecks
        '
        Me.lblOutKamutChecks.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutKamutChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblOutKamutChecks.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutKamutChecks.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutKamutChecks.Location = New System.Drawing.Point(173, 31)
        Me.lblOutKamutChecks.Name = "lblOutKamutChecks"
        Me.lblOutKamutChecks.Size = New System.Drawing.Size(31, 16)
        Me.lblOutKamutChecks.TabIndex = 351
        Me.lblOutKamutChecks.Text = "555"
        Me.lblOutKamutChecks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachTcheshbon
        '
        Me.lblOutSachTcheshbon.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachTcheshbon.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachTcheshbon.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachTcheshbon.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachTcheshbon.Location = New System.Drawing.Point(31, 89)
        Me.lblOutSachTcheshbon.Name = "lblOutSachTcheshbon"
        Me.lblOutSachTcheshbon.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachTcheshbon.TabIndex = 350
        Me.lblOutSachTcheshbon.Text = "15550.23"
        Me.lblOutSachTcheshbon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachKeva
        '
        Me.lblOutSachKeva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachKeva.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachKeva.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachKeva.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachKeva.Location = New System.Drawing.Point(31, 70)
        Me.lblOutSachKeva.Name = "lblOutSachKeva"
        Me.lblOutSachKeva.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachKeva.TabIndex = 349
        Me.lblOutSachKeva.Text = "15550.23"
        Me.lblOutSachKeva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachAshray
        '
        Me.lblOutSachAshray.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachAshray.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachAshray.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachAshray.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachAshray.Location = New System.Drawing.Point(31, 51)
        Me.lblOutSachAshray.Name = "lblOutSachAshray"
        Me.lblOutSachAshray.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachAshray.TabIndex = 348
        Me.lblOutSachAshray.Text = "15550.23"
        Me.lblOutSachAshray.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachChecks
        '
        Me.lblOutSachChecks.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachChecks.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachChecks.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachChecks.Location = New System.Drawing.Point(31, 32)
        Me.lblOutSachChecks.Name = "lblOutSachChecks"
        Me.lblOutSachChecks.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachChecks.TabIndex = 347
        Me.lblOutSachChecks.Text = "15550.23"
        Me.lblOutSachChecks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSachMezuman
        '
        Me.lblOutSachMezuman.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOutSachMezuman.BackColor = System.Drawing.Color.Transparent
        Me.lblOutSachMezuman.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblOutSachMezuman.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutSachMezuman.Location = New System.Drawing.Point(104, 11)
        Me.lblOutSachMezuman.Name = "lblOutSachMezuman"
        Me.lblOutSachMezuman.Size = New System.Drawing.Size(56, 14)
        Me.lblOutSachMezuman.TabIndex = 346
        Me.lblOutSachMezuman.Text = "15550.23"
        Me.lblOutSachMezuman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(83, 89)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(92, 14)
        Me.Label24.TabIndex = 345
        Me.Label24.Text = "סכום ת.מחשבון:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(201, 89)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 14)
        Me.Label19.TabIndex = 344
        Me.Label19.Text = "כמות ת.מחשבון:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(83, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 14)
        Me.Label20.TabIndex = 343
        Me.Label20.Text = "סכום ה.קבע:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(201, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 14)
        Me.Label21.TabIndex = 342
        Me.Label21.Text = "כמות ה.קבע:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(83, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 14)
        Me.Label22.TabIndex = 341
        Me.Label22.Text = "סכום אשראי:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(201, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 14)
        Me.Label17.TabIndex = 340
        Me.Label17.Text = "כמות אשראי:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(83, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 14)
        Me.Label18.TabIndex = 339
        Me.Label18.Text = "סכום המחאות:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(201, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 338
        Me.Label13.Text = "כמות המחאות:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(157, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 14)
        Me.Label11.TabIndex = 337
        Me.Label11.Text = "סכום מזומן:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSikumTakbulim
        '
        Me.pnlSikumTakbulim.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tlpTakbulim.SetColumnSpan(Me.pnlSikumTakbulim, 2)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeKamutHbankait)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeSachHbankait)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label28)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label29)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeKamutKeva)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeKamutAshray)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeKamutChecks)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeSachKeva)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeSachAshray)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeSachChecks)
        Me.pnlSikumTakbulim.Controls.Add(Me.lblIncomeSachMezuman)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label44)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label45)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label46)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label47)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label48)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label49)
        Me.pnlSikumTakbulim.Controls.Add(Me.Label50)
        Me.pnlSikumTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSikumTakbulim.Location = New System.Drawing.Point(3, 267)
        Me.pnlSikumTakbulim.Name = "pnlSikumTakbulim"
        Me.pnlSikumTakbulim.Size = New System.Drawing.Size(316, 143)
        Me.pnlSikumTakbulim.TabIndex = 352
        '
        'lblIncomeKamutHbankait
        '
        Me.lblIncomeKamutHbankait.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeKamutHbankait.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeKamutHbankait.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeKamutHbankait.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeKamutHbankait.Location = New System.Drawing.Point(169, 97)
        Me.lblIncomeKamutHbankait.Name = "lblIncomeKamutHbankait"
        Me.lblIncomeKamutHbankait.Size = New System.Drawing.Size(31, 16)
        Me.lblIncomeKamutHbankait.TabIndex = 375
        Me.lblIncomeKamutHbankait.Text = "555"
        Me.lblIncomeKamutHbankait.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeSachHbankait
        '
        Me.lblIncomeSachHbankait.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeSachHbankait.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeSachHbankait.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeSachHbankait.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeSachHbankait.Location = New System.Drawing.Point(27, 98)
        Me.lblIncomeSachHbankait.Name = "lblIncomeSachHbankait"
        Me.lblIncomeSachHbankait.Size = New System.Drawing.Size(56, 14)
        Me.lblIncomeSachHbankait.TabIndex = 374
        Me.lblIncomeSachHbankait.Text = "15550.23"
        Me.lblIncomeSachHbankait.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(79, 98)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 14)
        Me.Label28.TabIndex = 373
        Me.Label28.Text = "סכום ה.בנקאית:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(197, 98)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 14)
        Me.Label29.TabIndex = 372
        Me.Label29.Text = "כמות ה.בנקאית:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIncomeKamutKeva
        '
        Me.lblIncomeKamutKeva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeKamutKeva.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeKamutKeva.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeKamutKeva.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeKamutKeva.Location = New System.Drawing.Point(169, 80)
        Me.lblIncomeKamutKeva.Name = "lblIncomeKamutKeva"
        Me.lblIncomeKamutKeva.Size = New System.Drawing.Size(31, 16)
        Me.lblIncomeKamutKeva.TabIndex = 371
        Me.lblIncomeKamutKeva.Text = "555"
        Me.lblIncomeKamutKeva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeKamutAshray
        '
        Me.lblIncomeKamutAshray.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeKamutAshray.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeKamutAshray.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeKamutAshray.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeKamutAshray.Location = New System.Drawing.Point(169, 61)
        Me.lblIncomeKamutAshray.Name = "lblIncomeKamutAshray"
        Me.lblIncomeKamutAshray.Size = New System.Drawing.Size(31, 16)
        Me.lblIncomeKamutAshray.TabIndex = 370
        Me.lblIncomeKamutAshray.Text = "555"
        Me.lblIncomeKamutAshray.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeKamutChecks
        '
        Me.lblIncomeKamutChecks.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeKamutChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeKamutChecks.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeKamutChecks.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeKamutChecks.Location = New System.Drawing.Point(169, 42)
        Me.lblIncomeKamutChecks.Name = "lblIncomeKamutChecks"
        Me.lblIncomeKamutChecks.Size = New System.Drawing.Size(31, 16)
        Me.lblIncomeKamutChecks.TabIndex = 369
        Me.lblIncomeKamutChecks.Text = "555"
        Me.lblIncomeKamutChecks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeSachKeva
        '
        Me.lblIncomeSachKeva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeSachKeva.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeSachKeva.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeSachKeva.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeSachKeva.Location = New System.Drawing.Point(27, 81)
        Me.lblIncomeSachKeva.Name = "lblIncomeSachKeva"
        Me.lblIncomeSachKeva.Size = New System.Drawing.Size(56, 14)
        Me.lblIncomeSachKeva.TabIndex = 367
        Me.lblIncomeSachKeva.Text = "15550.23"
        Me.lblIncomeSachKeva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeSachAshray
        '
        Me.lblIncomeSachAshray.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeSachAshray.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeSachAshray.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeSachAshray.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeSachAshray.Location = New System.Drawing.Point(27, 62)
        Me.lblIncomeSachAshray.Name = "lblIncomeSachAshray"
        Me.lblIncomeSachAshray.Size = New System.Drawing.Size(56, 14)
        Me.lblIncomeSachAshray.TabIndex = 366
        Me.lblIncomeSachAshray.Text = "15550.23"
        Me.lblIncomeSachAshray.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeSachChecks
        '
        Me.lblIncomeSachChecks.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeSachChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeSachChecks.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeSachChecks.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeSachChecks.Location = New System.Drawing.Point(27, 43)
        Me.lblIncomeSachChecks.Name = "lblIncomeSachChecks"
        Me.lblIncomeSachChecks.Size = New System.Drawing.Size(56, 14)
        Me.lblIncomeSachChecks.TabIndex = 365
        Me.lblIncomeSachChecks.Text = "15550.23"
        Me.lblIncomeSachChecks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIncomeSachMezuman
        '
        Me.lblIncomeSachMezuman.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblIncomeSachMezuman.BackColor = System.Drawing.Color.Transparent
        Me.lblIncomeSachMezuman.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblIncomeSachMezuman.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblIncomeSachMezuman.Location = New System.Drawing.Point(100, 22)
        Me.lblIncomeSachMezuman.Name = "lblIncomeSachMezuman"
        Me.lblIncomeSachMezuman.Size = New System.Drawing.Size(56, 14)
        Me.lblIncomeSachMezuman.TabIndex = 364
        Me.lblIncomeSachMezuman.Text = "15550.23"
        Me.lblIncomeSachMezuman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(79, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 14)
        Me.Label44.TabIndex = 361
        Me.Label44.Text = "סכום ה.קבע:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(197, 81)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 14)
        Me.Label45.TabIndex = 360
        Me.Label45.Text = "כמות ה.קבע:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(79, 62)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 14)
        Me.Label46.TabIndex = 359
        Me.Label46.Text = "סכום אשראי:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(197, 62)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 14)
        Me.Label47.TabIndex = 358
        Me.Label47.Text = "כמות אשראי:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(79, 43)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(84, 14)
        Me.Label48.TabIndex = 357
        Me.Label48.Text = "סכום המחאות:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(197, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(84, 14)
        Me.Label49.TabIndex = 356
        Me.Label49.Text = "כמות המחאות:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(153, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(69, 14)
        Me.Label50.TabIndex = 355
        Me.Label50.Text = "סכום מזומן:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgSikum
        '
        Me.dtgSikum.AllowUserToAddRows = False
        Me.dtgSikum.AllowUserToDeleteRows = False
        Me.dtgSikum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgSikum.BackgroundColor = System.Drawing.Color.White
        Me.dtgSikum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgSikum.Location = New System.Drawing.Point(404, 511)
        Me.dtgSikum.Name = "dtgSikum"
        Me.dtgSikum.Size = New System.Drawing.Size(80, 21)
        Me.dtgSikum.TabIndex = 353
        Me.dtgSikum.Visible = False
        '
        'tlpHotzaot
        '
        Me.tlpHotzaot.ColumnCount = 2
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpHotzaot.Controls.Add(Me.Label15, 0, 0)
        Me.tlpHotzaot.Controls.Add(Me.dtgHotzaot, 0, 1)
        Me.tlpHotzaot.Controls.Add(Me.Label14, 0, 2)
        Me.tlpHotzaot.Controls.Add(Me.pnlSikumHotzaot, 0, 3)
        Me.tlpHotzaot.Controls.Add(Me.lblSachSchumHotzaa, 1, 2)
        Me.tlpHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpHotzaot.Location = New System.Drawing.Point(560, 3)
        Me.tlpHotzaot.Name = "tlpHotzaot"
        Me.tlpHotzaot.RowCount = 4
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.tlpHotzaot.Size = New System.Drawing.Size(321, 413)
        Me.tlpHotzaot.TabIndex = 354
        '
        'tlpTakbulim
        '
        Me.tlpTakbulim.ColumnCount = 2
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTakbulim.Controls.Add(Me.Label7, 0, 0)
        Me.tlpTakbulim.Controls.Add(Me.dtgTakbulim, 0, 1)
        Me.tlpTakbulim.Controls.Add(Me.Label10, 0, 2)
        Me.tlpTakbulim.Controls.Add(Me.pnlSikumTakbulim, 0, 3)
        Me.tlpTakbulim.Controls.Add(Me.lblSachSchumTakbulim, 1, 2)
        Me.tlpTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTakbulim.Location = New System.Drawing.Point(3, 3)
        Me.tlpTakbulim.Name = "tlpTakbulim"
        Me.tlpTakbulim.RowCount = 4
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.tlpTakbulim.Size = New System.Drawing.Size(322, 413)
        Me.tlpTakbulim.TabIndex = 355
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlCheshbonBankDetails, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemarkDoch, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSikumKolel, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(331, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(223, 413)
        Me.TableLayoutPanel1.TabIndex = 356
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(23, 497)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(186, 72)
        Me.FlowLayoutPanel1.TabIndex = 357
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFrom, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTo, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(614, 497)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(268, 72)
        Me.TableLayoutPanel2.TabIndex = 358
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.tlpHotzaot, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tlpTakbulim, 2, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 72)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(884, 419)
        Me.TableLayoutPanel3.TabIndex = 359
        '
        'frmDochIncomeExpense
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.dtgSikum)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDochIncomeExpense"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "דו""ח הכנסות הוצאות"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheshbonBankDetails.ResumeLayout(False)
        Me.pnlCheshbonBankDetails.PerformLayout()
        CType(Me.dtgTakbulim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgHotzaot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSikumHotzaot.ResumeLayout(False)
        Me.pnlSikumHotzaot.PerformLayout()
        Me.pnlSikumTakbulim.ResumeLayout(False)
        Me.pnlSikumTakbulim.PerformLayout()
        CType(Me.dtgSikum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpHotzaot.ResumeLayout(False)
        Me.tlpHotzaot.PerformLayout()
        Me.tlpTakbulim.ResumeLayout(False)
        Me.tlpTakbulim.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
