Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuTafrit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShonot = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSisma = New System.Windows.Forms.ToolStripMenuItem()
        Me.wbrInternet = New System.Windows.Forms.WebBrowser()
        Me.tmrNow = New System.Windows.Forms.Timer(Me.components)
        Me.lblBasad = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblDay = New System.Windows.Forms.Label()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpColorButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBedgeRound = New System.Windows.Forms.Button()
        Me.btnBlueRound = New System.Windows.Forms.Button()
        Me.btnGreenSqr = New System.Windows.Forms.Button()
        Me.btnBlueSqr = New System.Windows.Forms.Button()
        Me.tlpPticha = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.wbrBmkol = New System.Windows.Forms.WebBrowser()
        Me.lblStatusTochna = New System.Windows.Forms.Label()
        Me.prgYamimLeft = New System.Windows.Forms.ProgressBar()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.btnShadregNow = New System.Windows.Forms.Button()
        Me.lblNoNeedUpdate = New System.Windows.Forms.Label()
        Me.lblSoftwareVersionLast = New System.Windows.Forms.Label()
        Me.txtMessages = New System.Windows.Forms.TextBox()
        Me.tlpShonot = New System.Windows.Forms.TableLayoutPanel()
        Me.btnForum = New System.Windows.Forms.Button()
        Me.btnSisma = New System.Windows.Forms.Button()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.btnRemote = New System.Windows.Forms.Button()
        Me.btnIndexes = New System.Windows.Forms.Button()
        Me.btnContact = New System.Windows.Forms.Button()
        Me.btnShonotWebSite = New System.Windows.Forms.Button()
        Me.btnGibuy = New System.Windows.Forms.Button()
        Me.btnTochnaPay = New System.Windows.Forms.Button()
        Me.btnNov = New System.Windows.Forms.Button()
        Me.tlpMaazan = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDochBank = New System.Windows.Forms.Button()
        Me.btnHafkadot = New System.Windows.Forms.Button()
        Me.btnDochGviyaShnati = New System.Windows.Forms.Button()
        Me.btnDochIncomeExpense = New System.Windows.Forms.Button()
        Me.tlpNeches = New System.Windows.Forms.TableLayoutPanel()
        Me.btnNechesDelete = New System.Windows.Forms.Button()
        Me.btnNechesKayam = New System.Windows.Forms.Button()
        Me.btnNechesAdd = New System.Windows.Forms.Button()
        Me.tlpHotzaot = New System.Windows.Forms.TableLayoutPanel()
        Me.btnHotzaotList = New System.Windows.Forms.Button()
        Me.btnHotzaaAdd = New System.Windows.Forms.Button()
        Me.btnHotzaaDelete = New System.Windows.Forms.Button()
        Me.btnHotzaaUpdate = New System.Windows.Forms.Button()
        Me.tlpTakbulim = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDayarTakbulim = New System.Windows.Forms.Button()
        Me.btnTakbulNew = New System.Windows.Forms.Button()
        Me.btnTakbulimList = New System.Windows.Forms.Button()
        Me.btnTakbulDelete = New System.Windows.Forms.Button()
        Me.btnTakbulUpdate = New System.Windows.Forms.Button()
        Me.tlpDayarim = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDayarLetter = New System.Windows.Forms.Button()
        Me.btnDayarimList = New System.Windows.Forms.Button()
        Me.btnAsefa = New System.Windows.Forms.Button()
        Me.btnDayarUpdate = New System.Windows.Forms.Button()
        Me.btnDayarDelete = New System.Windows.Forms.Button()
        Me.btnDayarNew = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpKoteret = New System.Windows.Forms.TableLayoutPanel()
        Me.btnMesimot = New System.Windows.Forms.Button()
        Me.tlpTitle = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.btnDayarim = New System.Windows.Forms.Button()
        Me.btnTakbulim = New System.Windows.Forms.Button()
        Me.btnHotzaot = New System.Windows.Forms.Button()
        Me.btnShonot = New System.Windows.Forms.Button()
        Me.btnMaazan = New System.Windows.Forms.Button()
        Me.btnNeches = New System.Windows.Forms.Button()
        Me.tlpMain.SuspendLayout()
        Me.tlpColorButtons.SuspendLayout()
        Me.tlpPticha.SuspendLayout()
        Me.tlpStatus.SuspendLayout()
        Me.tlpShonot.SuspendLayout()
        Me.tlpMaazan.SuspendLayout()
        Me.tlpNeches.SuspendLayout()
        Me.tlpHotzaot.SuspendLayout()
        Me.tlpTakbulim.SuspendLayout()
        Me.tlpDayarim.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tlpKoteret.SuspendLayout()
        Me.tlpTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuTafrit
        '
        Me.mnuTafrit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuTafrit.Name = "mnuTafrit"
        Me.mnuTafrit.Size = New System.Drawing.Size(53, 20)
        Me.mnuTafrit.Text = "תפריט"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(103, 22)
        Me.mnuExit.Text = "יציאה"
        '
        'mnuShonot
        '
        Me.mnuShonot.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSisma})
        Me.mnuShonot.Name = "mnuShonot"
        Me.mnuShonot.Size = New System.Drawing.Size(47, 20)
        Me.mnuShonot.Text = "שונות"
        '
        'mnuSisma
        '
        Me.mnuSisma.Name = "mnuSisma"
        Me.mnuSisma.Size = New System.Drawing.Size(183, 22)
        Me.mnuSisma.Text = "הגדר סיסמת תוכנה"
        '
        'wbrInternet
        '
        Me.wbrInternet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrInternet.Location = New System.Drawing.Point(3, 488)
        Me.wbrInternet.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrInternet.Name = "wbrInternet"
        Me.wbrInternet.ScriptErrorsSuppressed = True
        Me.wbrInternet.Size = New System.Drawing.Size(986, 20)
        Me.wbrInternet.TabIndex = 189
        '
        'tmrNow
        '
        Me.tmrNow.Enabled = True
        Me.tmrNow.Interval = 1000
        '
        'lblBasad
        '
        Me.lblBasad.AutoSize = True
        Me.lblBasad.BackColor = System.Drawing.Color.Transparent
        Me.lblBasad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBasad.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblBasad.Location = New System.Drawing.Point(891, 0)
        Me.lblBasad.Name = "lblBasad"
        Me.lblBasad.Size = New System.Drawing.Size(92, 34)
        Me.lblBasad.TabIndex = 281
        Me.lblBasad.Text = "בס""ד"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDate.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblDate.Location = New System.Drawing.Point(3, 0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(242, 34)
        Me.lblDate.TabIndex = 280
        Me.lblDate.Text = "00/00/0000"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTime.Location = New System.Drawing.Point(251, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(388, 34)
        Me.lblTime.TabIndex = 279
        Me.lblTime.Text = "00:00:00"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.BackColor = System.Drawing.Color.Transparent
        Me.lblDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDay.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblDay.Location = New System.Drawing.Point(645, 0)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(240, 34)
        Me.lblDay.TabIndex = 278
        Me.lblDay.Text = "יום ראשון"
        Me.lblDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpMain
        '
        Me.tlpMain.BackColor = System.Drawing.Color.Transparent
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Controls.Add(Me.tlpColorButtons, 0, 8)
        Me.tlpMain.Controls.Add(Me.tlpPticha, 0, 11)
        Me.tlpMain.Controls.Add(Me.tlpShonot, 0, 7)
        Me.tlpMain.Controls.Add(Me.tlpMaazan, 0, 6)
        Me.tlpMain.Controls.Add(Me.tlpNeches, 0, 5)
        Me.tlpMain.Controls.Add(Me.tlpHotzaot, 0, 9)
        Me.tlpMain.Controls.Add(Me.tlpTakbulim, 0, 3)
        Me.tlpMain.Controls.Add(Me.tlpDayarim, 0, 2)
        Me.tlpMain.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.tlpMain.Controls.Add(Me.tlpKoteret, 0, 0)
        Me.tlpMain.Controls.Add(Me.wbrInternet, 0, 4)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 12
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.02002!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.02002!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.851426!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tlpMain.Size = New System.Drawing.Size(992, 666)
        Me.tlpMain.TabIndex = 288
        '
        'tlpColorButtons
        '
        Me.tlpColorButtons.ColumnCount = 4
        Me.tlpColorButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpColorButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpColorButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpColorButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpColorButtons.Controls.Add(Me.btnBedgeRound, 0, 0)
        Me.tlpColorButtons.Controls.Add(Me.btnBlueRound, 1, 0)
        Me.tlpColorButtons.Controls.Add(Me.btnGreenSqr, 2, 0)
        Me.tlpColorButtons.Controls.Add(Me.btnBlueSqr, 3, 0)
        Me.tlpColorButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpColorButtons.Location = New System.Drawing.Point(3, 536)
        Me.tlpColorButtons.Name = "tlpColorButtons"
        Me.tlpColorButtons.RowCount = 1
        Me.tlpColorButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColorButtons.Size = New System.Drawing.Size(986, 6)
        Me.tlpColorButtons.TabIndex = 289
        '
        'btnBedgeRound
        '
        Me.btnBedgeRound.BackColor = System.Drawing.Color.Transparent
        Me.btnBedgeRound.BackgroundImage = My.Resources.Resources.blank_badge_orange
        Me.btnBedgeRound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBedgeRound.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBedgeRound.FlatAppearance.BorderSize = 0
        Me.btnBedgeRound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBedgeRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBedgeRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBedgeRound.ForeColor = System.Drawing.Color.Blue
        Me.btnBedgeRound.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBedgeRound.Location = New System.Drawing.Point(743, 3)
        Me.btnBedgeRound.Name = "btnBedgeRound"
        Me.btnBedgeRound.Size = New System.Drawing.Size(240, 1)
        Me.btnBedgeRound.TabIndex = 196
        Me.btnBedgeRound.UseVisualStyleBackColor = False
        Me.btnBedgeRound.Visible = False
        '
        'btnBlueRound
        '
        Me.btnBlueRound.BackColor = System.Drawing.Color.Transparent
        Me.btnBlueRound.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnBlueRound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBlueRound.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBlueRound.FlatAppearance.BorderSize = 0
        Me.btnBlueRound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBlueRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBlueRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBlueRound.ForeColor = System.Drawing.Color.Blue
        Me.btnBlueRound.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBlueRound.Location = New System.Drawing.Point(497, 3)
        Me.btnBlueRound.Name = "btnBlueRound"
        Me.btnBlueRound.Size = New System.Drawing.Size(240, 1)
        Me.btnBlueRound.TabIndex = 195
        Me.btnBlueRound.UseVisualStyleBackColor = False
        Me.btnBlueRound.Visible = False
        '
        'btnGreenSqr
        '
        Me.btnGreenSqr.BackColor = System.Drawing.Color.Transparent
        Me.btnGreenSqr.BackgroundImage = My.Resources.Resources.box_green
        Me.btnGreenSqr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGreenSqr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGreenSqr.FlatAppearance.BorderSize = 0
        Me.btnGreenSqr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGreenSqr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGreenSqr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnGreenSqr.ForeColor = System.Drawing.Color.Blue
        Me.btnGreenSqr.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGreenSqr.Location = New System.Drawing.Point(251, 3)
        Me.btnGreenSqr.Name = "btnGreenSqr"
        Me.btnGreenSqr.Size = New System.Drawing.Size(240, 1)
        Me.btnGreenSqr.TabIndex = 200
        Me.btnGreenSqr.UseVisualStyleBackColor = False
        Me.btnGreenSqr.Visible = False
        '
        'btnBlueSqr
        '
        Me.btnBlueSqr.BackColor = System.Drawing.Color.Transparent
        Me.btnBlueSqr.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnBlueSqr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBlueSqr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBlueSqr.FlatAppearance.BorderSize = 0
        Me.btnBlueSqr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBlueSqr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBlueSqr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBlueSqr.ForeColor = System.Drawing.Color.Blue
        Me.btnBlueSqr.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBlueSqr.Location = New System.Drawing.Point(3, 3)
        Me.btnBlueSqr.Name = "btnBlueSqr"
        Me.btnBlueSqr.Size = New System.Drawing.Size(242, 1)
        Me.btnBlueSqr.TabIndex = 199
        Me.btnBlueSqr.UseVisualStyleBackColor = False
        Me.btnBlueSqr.Visible = False
        '
        'tlpPticha
        '
        Me.tlpPticha.BackColor = System.Drawing.Color.Transparent
        Me.tlpPticha.BackgroundImage = My.Resources.Resources.TachtonBar
        Me.tlpPticha.ColumnCount = 2
        Me.tlpPticha.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpPticha.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpPticha.Controls.Add(Me.tlpStatus, 1, 0)
        Me.tlpPticha.Controls.Add(Me.txtMessages, 0, 0)
        Me.tlpPticha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPticha.Location = New System.Drawing.Point(3, 572)
        Me.tlpPticha.Name = "tlpPticha"
        Me.tlpPticha.RowCount = 1
        Me.tlpPticha.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPticha.Size = New System.Drawing.Size(986, 91)
        Me.tlpPticha.TabIndex = 287
        '
        'tlpStatus
        '
        Me.tlpStatus.ColumnCount = 4
        Me.tlpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpStatus.Controls.Add(Me.wbrBmkol, 0, 0)
        Me.tlpStatus.Controls.Add(Me.lblStatusTochna, 3, 1)
        Me.tlpStatus.Controls.Add(Me.prgYamimLeft, 3, 2)
        Me.tlpStatus.Controls.Add(Me.lblSoftwareVersion, 3, 0)
        Me.tlpStatus.Controls.Add(Me.btnShadregNow, 2, 1)
        Me.tlpStatus.Controls.Add(Me.lblNoNeedUpdate, 2, 0)
        Me.tlpStatus.Controls.Add(Me.lblSoftwareVersionLast, 2, 2)
        Me.tlpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStatus.Location = New System.Drawing.Point(3, 3)
        Me.tlpStatus.Name = "tlpStatus"
        Me.tlpStatus.RowCount = 3
        Me.tlpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpStatus.Size = New System.Drawing.Size(685, 85)
        Me.tlpStatus.TabIndex = 289
        '
        'wbrBmkol
        '
        Me.tlpStatus.SetColumnSpan(Me.wbrBmkol, 2)
        Me.wbrBmkol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrBmkol.Location = New System.Drawing.Point(140, 3)
        Me.wbrBmkol.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrBmkol.Name = "wbrBmkol"
        Me.tlpStatus.SetRowSpan(Me.wbrBmkol, 3)
        Me.wbrBmkol.ScriptErrorsSuppressed = True
        Me.wbrBmkol.Size = New System.Drawing.Size(542, 79)
        Me.wbrBmkol.TabIndex = 292
        '
        'lblStatusTochna
        '
        Me.lblStatusTochna.AutoSize = True
        Me.lblStatusTochna.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusTochna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatusTochna.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblStatusTochna.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblStatusTochna.Location = New System.Drawing.Point(3, 28)
        Me.lblStatusTochna.Name = "lblStatusTochna"
        Me.lblStatusTochna.Size = New System.Drawing.Size(63, 28)
        Me.lblStatusTochna.TabIndex = 289
        Me.lblStatusTochna.Text = "תוכנה ברכישה"
        Me.lblStatusTochna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatusTochna.Visible = False
        '
        'prgYamimLeft
        '
        Me.prgYamimLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prgYamimLeft.Location = New System.Drawing.Point(3, 59)
        Me.prgYamimLeft.Name = "prgYamimLeft"
        Me.prgYamimLeft.Size = New System.Drawing.Size(63, 23)
        Me.prgYamimLeft.TabIndex = 290
        Me.prgYamimLeft.Visible = False
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.AutoSize = True
        Me.lblSoftwareVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftwareVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSoftwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSoftwareVersion.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(3, 0)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(63, 28)
        Me.lblSoftwareVersion.TabIndex = 282
        Me.lblSoftwareVersion.Text = "00.00.00.00"
        Me.lblSoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnShadregNow
        '
        Me.btnShadregNow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShadregNow.ForeColor = System.Drawing.Color.Red
        Me.btnShadregNow.Location = New System.Drawing.Point(72, 31)
        Me.btnShadregNow.Name = "btnShadregNow"
        Me.btnShadregNow.Size = New System.Drawing.Size(62, 22)
        Me.btnShadregNow.TabIndex = 286
        Me.btnShadregNow.Text = "לחץ כאן לביצוע שדרוג"
        Me.btnShadregNow.UseVisualStyleBackColor = True
        Me.btnShadregNow.Visible = False
        '
        'lblNoNeedUpdate
        '
        Me.lblNoNeedUpdate.BackColor = System.Drawing.Color.Transparent
        Me.lblNoNeedUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNoNeedUpdate.Font = New System.Drawing.Font("Narkisim", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblNoNeedUpdate.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblNoNeedUpdate.Location = New System.Drawing.Point(72, 0)
        Me.lblNoNeedUpdate.Name = "lblNoNeedUpdate"
        Me.lblNoNeedUpdate.Size = New System.Drawing.Size(62, 28)
        Me.lblNoNeedUpdate.TabIndex = 287
        Me.lblNoNeedUpdate.Text = "התוכנה מעודכנת ואין צורך בשדרוג"
        Me.lblNoNeedUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoNeedUpdate.Visible = False
        '
        'lblSoftwareVersionLast
        '
        Me.lblSoftwareVersionLast.AutoSize = True
        Me.lblSoftwareVersionLast.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftwareVersionLast.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSoftwareVersionLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSoftwareVersionLast.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblSoftwareVersionLast.Location = New System.Drawing.Point(72, 56)
        Me.lblSoftwareVersionLast.Name = "lblSoftwareVersionLast"
        Me.lblSoftwareVersionLast.Size = New System.Drawing.Size(62, 29)
        Me.lblSoftwareVersionLast.TabIndex = 285
        Me.lblSoftwareVersionLast.Text = "00.00.00.00"
        Me.lblSoftwareVersionLast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSoftwareVersionLast.Visible = False
        '
        'txtMessages
        '
        Me.txtMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtMessages.ForeColor = System.Drawing.Color.DarkRed
        Me.txtMessages.Location = New System.Drawing.Point(694, 3)
        Me.txtMessages.Multiline = True
        Me.txtMessages.Name = "txtMessages"
        Me.txtMessages.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMessages.Size = New System.Drawing.Size(289, 85)
        Me.txtMessages.TabIndex = 279
        '
        'tlpShonot
        '
        Me.tlpShonot.ColumnCount = 5
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpShonot.Controls.Add(Me.btnForum, 4, 1)
        Me.tlpShonot.Controls.Add(Me.btnSisma, 0, 0)
        Me.tlpShonot.Controls.Add(Me.btnVideo, 3, 1)
        Me.tlpShonot.Controls.Add(Me.btnRemote, 2, 1)
        Me.tlpShonot.Controls.Add(Me.btnIndexes, 1, 1)
        Me.tlpShonot.Controls.Add(Me.btnContact, 0, 1)
        Me.tlpShonot.Controls.Add(Me.btnShonotWebSite, 3, 0)
        Me.tlpShonot.Controls.Add(Me.btnGibuy, 1, 0)
        Me.tlpShonot.Controls.Add(Me.btnTochnaPay, 2, 0)
        Me.tlpShonot.Controls.Add(Me.btnNov, 4, 0)
        Me.tlpShonot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpShonot.Location = New System.Drawing.Point(3, 524)
        Me.tlpShonot.Name = "tlpShonot"
        Me.tlpShonot.RowCount = 2
        Me.tlpShonot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpShonot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpShonot.Size = New System.Drawing.Size(986, 6)
        Me.tlpShonot.TabIndex = 289
        '
        'btnForum
        '
        Me.btnForum.BackColor = System.Drawing.Color.Transparent
        Me.btnForum.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnForum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnForum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnForum.FlatAppearance.BorderSize = 0
        Me.btnForum.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnForum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnForum.ForeColor = System.Drawing.Color.Lavender
        Me.btnForum.Image = My.Resources.Resources.Group4_Meeting_Light_32
        Me.btnForum.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnForum.Location = New System.Drawing.Point(3, 6)
        Me.btnForum.Name = "btnForum"
        Me.btnForum.Size = New System.Drawing.Size(192, 1)
        Me.btnForum.TabIndex = 288
        Me.btnForum.Text = "פורום ועד בית"
        Me.btnForum.UseVisualStyleBackColor = False
        '
        'btnSisma
        '
        Me.btnSisma.BackColor = System.Drawing.Color.Transparent
        Me.btnSisma.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnSisma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSisma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSisma.FlatAppearance.BorderSize = 0
        Me.btnSisma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSisma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSisma.ForeColor = System.Drawing.Color.Lavender
        Me.btnSisma.Image = My.Resources.Resources.key
        Me.btnSisma.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSisma.Location = New System.Drawing.Point(792, 3)
        Me.btnSisma.Name = "btnSisma"
        Me.btnSisma.Size = New System.Drawing.Size(191, 1)
        Me.btnSisma.TabIndex = 207
        Me.btnSisma.Text = "סיסמת כניסה"
        Me.btnSisma.UseVisualStyleBackColor = False
        '
        'btnVideo
        '
        Me.btnVideo.BackColor = System.Drawing.Color.Transparent
        Me.btnVideo.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVideo.FlatAppearance.BorderSize = 0
        Me.btnVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.Lavender
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
        Me.btnVideo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVideo.Location = New System.Drawing.Point(201, 6)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(191, 1)
        Me.btnVideo.TabIndex = 210
        Me.btnVideo.Text = "הדרכת וידאו"
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'btnRemote
        '
        Me.btnRemote.BackColor = System.Drawing.Color.Transparent
        Me.btnRemote.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnRemote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRemote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemote.FlatAppearance.BorderSize = 0
        Me.btnRemote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRemote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnRemote.ForeColor = System.Drawing.Color.Lavender
        Me.btnRemote.Image = My.Resources.Resources.Remotedesktop_Circle_32
        Me.btnRemote.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRemote.Location = New System.Drawing.Point(398, 6)
        Me.btnRemote.Name = "btnRemote"
        Me.btnRemote.Size = New System.Drawing.Size(191, 1)
        Me.btnRemote.TabIndex = 212
        Me.btnRemote.Text = "סיוע מרחוק"
        Me.btnRemote.UseVisualStyleBackColor = False
        '
        'btnIndexes
        '
        Me.btnIndexes.BackColor = System.Drawing.Color.Transparent
        Me.btnIndexes.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnIndexes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnIndexes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnIndexes.FlatAppearance.BorderSize = 0
        Me.btnIndexes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnIndexes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndexes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnIndexes.ForeColor = System.Drawing.Color.Lavender
        Me.btnIndexes.Image = My.Resources.Resources.program_group
        Me.btnIndexes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnIndexes.Location = New System.Drawing.Point(595, 6)
        Me.btnIndexes.Name = "btnIndexes"
        Me.btnIndexes.Size = New System.Drawing.Size(191, 1)
        Me.btnIndexes.TabIndex = 208
        Me.btnIndexes.Text = "אינדקסים"
        Me.btnIndexes.UseVisualStyleBackColor = False
        '
        'btnContact
        '
        Me.btnContact.BackColor = System.Drawing.Color.Transparent
        Me.btnContact.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnContact.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnContact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnContact.FlatAppearance.BorderSize = 0
        Me.btnContact.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnContact.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnContact.ForeColor = System.Drawing.Color.Lavender
        Me.btnContact.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnContact.Location = New System.Drawing.Point(792, 6)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(191, 1)
        Me.btnContact.TabIndex = 215
        Me.btnContact.Text = "שלח אי-מייל"
        Me.btnContact.UseVisualStyleBackColor = False
        '
        'btnShonotWebSite
        '
        Me.btnShonotWebSite.BackColor = System.Drawing.Color.Transparent
        Me.btnShonotWebSite.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnShonotWebSite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnShonotWebSite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShonotWebSite.FlatAppearance.BorderSize = 0
        Me.btnShonotWebSite.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnShonotWebSite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShonotWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnShonotWebSite.ForeColor = System.Drawing.Color.Lavender
        Me.btnShonotWebSite.Image = My.Resources.Resources.misc
        Me.btnShonotWebSite.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnShonotWebSite.Location = New System.Drawing.Point(201, 3)
        Me.btnShonotWebSite.Name = "btnShonotWebSite"
        Me.btnShonotWebSite.Size = New System.Drawing.Size(191, 1)
        Me.btnShonotWebSite.TabIndex = 214
        Me.btnShonotWebSite.Text = "מה חדש?"
        Me.btnShonotWebSite.UseVisualStyleBackColor = False
        '
        'btnGibuy
        '
        Me.btnGibuy.BackColor = System.Drawing.Color.Transparent
        Me.btnGibuy.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnGibuy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGibuy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGibuy.FlatAppearance.BorderSize = 0
        Me.btnGibuy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGibuy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGibuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnGibuy.ForeColor = System.Drawing.Color.Lavender
        Me.btnGibuy.Image = My.Resources.Resources.Backup_restore_32
        Me.btnGibuy.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGibuy.Location = New System.Drawing.Point(595, 3)
        Me.btnGibuy.Name = "btnGibuy"
        Me.btnGibuy.Size = New System.Drawing.Size(191, 1)
        Me.btnGibuy.TabIndex = 211
        Me.btnGibuy.Text = "גיבוי נתונים"
        Me.btnGibuy.UseVisualStyleBackColor = False
        '
        'btnTochnaPay
        '
        Me.btnTochnaPay.BackColor = System.Drawing.Color.Transparent
        Me.btnTochnaPay.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnTochnaPay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTochnaPay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTochnaPay.FlatAppearance.BorderSize = 0
        Me.btnTochnaPay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTochnaPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTochnaPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTochnaPay.ForeColor = System.Drawing.Color.Lavender
        Me.btnTochnaPay.Image = My.Resources.Resources.Sales_by_payment_method_rep_32
        Me.btnTochnaPay.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTochnaPay.Location = New System.Drawing.Point(398, 3)
        Me.btnTochnaPay.Name = "btnTochnaPay"
        Me.btnTochnaPay.Size = New System.Drawing.Size(191, 1)
        Me.btnTochnaPay.TabIndex = 213
        Me.btnTochnaPay.Text = "תשלום לתוכנה"
        Me.btnTochnaPay.UseVisualStyleBackColor = False
        '
        'btnNov
        '
        Me.btnNov.BackColor = System.Drawing.Color.Transparent
        Me.btnNov.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnNov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNov.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNov.FlatAppearance.BorderSize = 0
        Me.btnNov.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNov.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnNov.ForeColor = System.Drawing.Color.Lavender
        Me.btnNov.Image = My.Resources.Resources.VBait
        Me.btnNov.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNov.Location = New System.Drawing.Point(3, 3)
        Me.btnNov.Name = "btnNov"
        Me.btnNov.Size = New System.Drawing.Size(192, 1)
        Me.btnNov.TabIndex = 209
        Me.btnNov.Text = "נ . ו . ב"
        Me.btnNov.UseVisualStyleBackColor = False
        '
        'tlpMaazan
        '
        Me.tlpMaazan.ColumnCount = 4
        Me.tlpMaazan.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMaazan.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMaazan.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMaazan.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMaazan.Controls.Add(Me.btnDochBank, 3, 0)
        Me.tlpMaazan.Controls.Add(Me.btnHafkadot, 1, 0)
        Me.tlpMaazan.Controls.Add(Me.btnDochGviyaShnati, 2, 0)
        Me.tlpMaazan.Controls.Add(Me.btnDochIncomeExpense, 0, 0)
        Me.tlpMaazan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMaazan.Location = New System.Drawing.Point(3, 512)
        Me.tlpMaazan.Name = "tlpMaazan"
        Me.tlpMaazan.RowCount = 1
        Me.tlpMaazan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMaazan.Size = New System.Drawing.Size(986, 6)
        Me.tlpMaazan.TabIndex = 289
        '
        'btnDochBank
        '
        Me.btnDochBank.BackColor = System.Drawing.Color.Transparent
        Me.btnDochBank.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDochBank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDochBank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDochBank.FlatAppearance.BorderSize = 0
        Me.btnDochBank.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDochBank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDochBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDochBank.ForeColor = System.Drawing.Color.Lavender
        Me.btnDochBank.Image = My.Resources.Resources.bank
        Me.btnDochBank.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDochBank.Location = New System.Drawing.Point(3, 3)
        Me.btnDochBank.Name = "btnDochBank"
        Me.btnDochBank.Size = New System.Drawing.Size(242, 1)
        Me.btnDochBank.TabIndex = 209
        Me.btnDochBank.Text = "התאמת בנק"
        Me.btnDochBank.UseVisualStyleBackColor = False
        '
        'btnHafkadot
        '
        Me.btnHafkadot.BackColor = System.Drawing.Color.Transparent
        Me.btnHafkadot.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnHafkadot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHafkadot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHafkadot.FlatAppearance.BorderSize = 0
        Me.btnHafkadot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHafkadot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHafkadot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHafkadot.ForeColor = System.Drawing.Color.Lavender
        Me.btnHafkadot.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHafkadot.Location = New System.Drawing.Point(497, 3)
        Me.btnHafkadot.Name = "btnHafkadot"
        Me.btnHafkadot.Size = New System.Drawing.Size(240, 1)
        Me.btnHafkadot.TabIndex = 211
        Me.btnHafkadot.Text = "הפקדות"
        Me.btnHafkadot.UseVisualStyleBackColor = False
        '
        'btnDochGviyaShnati
        '
        Me.btnDochGviyaShnati.BackColor = System.Drawing.Color.Transparent
        Me.btnDochGviyaShnati.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDochGviyaShnati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDochGviyaShnati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDochGviyaShnati.FlatAppearance.BorderSize = 0
        Me.btnDochGviyaShnati.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDochGviyaShnati.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDochGviyaShnati.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDochGviyaShnati.ForeColor = System.Drawing.Color.Lavender
        Me.btnDochGviyaShnati.Image = My.Resources.Resources.business_finance_plaza
        Me.btnDochGviyaShnati.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDochGviyaShnati.Location = New System.Drawing.Point(251, 3)
        Me.btnDochGviyaShnati.Name = "btnDochGviyaShnati"
        Me.btnDochGviyaShnati.Size = New System.Drawing.Size(240, 1)
        Me.btnDochGviyaShnati.TabIndex = 208
        Me.btnDochGviyaShnati.Text = "דו""ח גבייה שנתי"
        Me.btnDochGviyaShnati.UseVisualStyleBackColor = False
        '
        'btnDochIncomeExpense
        '
        Me.btnDochIncomeExpense.BackColor = System.Drawing.Color.Transparent
        Me.btnDochIncomeExpense.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDochIncomeExpense.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDochIncomeExpense.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDochIncomeExpense.FlatAppearance.BorderSize = 0
        Me.btnDochIncomeExpense.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDochIncomeExpense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDochIncomeExpense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDochIncomeExpense.ForeColor = System.Drawing.Color.Lavender
        Me.btnDochIncomeExpense.Image = My.Resources.Resources.kdeprint_testprinter
        Me.btnDochIncomeExpense.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDochIncomeExpense.Location = New System.Drawing.Point(743, 3)
        Me.btnDochIncomeExpense.Name = "btnDochIncomeExpense"
        Me.btnDochIncomeExpense.Size = New System.Drawing.Size(240, 1)
        Me.btnDochIncomeExpense.TabIndex = 210
        Me.btnDochIncomeExpense.Text = "מאזן הכנסות והוצאות"
        Me.btnDochIncomeExpense.UseVisualStyleBackColor = False
        '
        'tlpNeches
        '
        Me.tlpNeches.ColumnCount = 3
        Me.tlpNeches.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpNeches.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpNeches.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpNeches.Controls.Add(Me.btnNechesDelete, 2, 0)
        Me.tlpNeches.Controls.Add(Me.btnNechesKayam, 0, 0)
        Me.tlpNeches.Controls.Add(Me.btnNechesAdd, 1, 0)
        Me.tlpNeches.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpNeches.Location = New System.Drawing.Point(3, 500)
        Me.tlpNeches.Name = "tlpNeches"
        Me.tlpNeches.RowCount = 1
        Me.tlpNeches.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpNeches.Size = New System.Drawing.Size(986, 6)
        Me.tlpNeches.TabIndex = 289
        '
        'btnNechesDelete
        '
        Me.btnNechesDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnNechesDelete.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnNechesDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNechesDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNechesDelete.FlatAppearance.BorderSize = 0
        Me.btnNechesDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNechesDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNechesDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnNechesDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnNechesDelete.Image = My.Resources.Resources.building_delete
        Me.btnNechesDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNechesDelete.Location = New System.Drawing.Point(3, 3)
        Me.btnNechesDelete.Name = "btnNechesDelete"
        Me.btnNechesDelete.Size = New System.Drawing.Size(324, 1)
        Me.btnNechesDelete.TabIndex = 206
        Me.btnNechesDelete.Text = "מחק נכס קיים"
        Me.btnNechesDelete.UseVisualStyleBackColor = False
        '
        'btnNechesKayam
        '
        Me.btnNechesKayam.BackColor = System.Drawing.Color.Transparent
        Me.btnNechesKayam.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnNechesKayam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNechesKayam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNechesKayam.FlatAppearance.BorderSize = 0
        Me.btnNechesKayam.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNechesKayam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNechesKayam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnNechesKayam.ForeColor = System.Drawing.Color.Lavender
        Me.btnNechesKayam.Image = My.Resources.Resources.building
        Me.btnNechesKayam.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNechesKayam.Location = New System.Drawing.Point(661, 3)
        Me.btnNechesKayam.Name = "btnNechesKayam"
        Me.btnNechesKayam.Size = New System.Drawing.Size(322, 1)
        Me.btnNechesKayam.TabIndex = 207
        Me.btnNechesKayam.Text = "בחר נכס קיים"
        Me.btnNechesKayam.UseVisualStyleBackColor = False
        '
        'btnNechesAdd
        '
        Me.btnNechesAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnNechesAdd.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnNechesAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNechesAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNechesAdd.FlatAppearance.BorderSize = 0
        Me.btnNechesAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNechesAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNechesAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnNechesAdd.ForeColor = System.Drawing.Color.Lavender
        Me.btnNechesAdd.Image = My.Resources.Resources.building_add
        Me.btnNechesAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNechesAdd.Location = New System.Drawing.Point(333, 3)
        Me.btnNechesAdd.Name = "btnNechesAdd"
        Me.btnNechesAdd.Size = New System.Drawing.Size(322, 1)
        Me.btnNechesAdd.TabIndex = 203
        Me.btnNechesAdd.Text = "הוסף נכס חדש"
        Me.btnNechesAdd.UseVisualStyleBackColor = False
        '
        'tlpHotzaot
        '
        Me.tlpHotzaot.ColumnCount = 4
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpHotzaot.Controls.Add(Me.btnHotzaotList, 3, 0)
        Me.tlpHotzaot.Controls.Add(Me.btnHotzaaAdd, 0, 0)
        Me.tlpHotzaot.Controls.Add(Me.btnHotzaaDelete, 2, 0)
        Me.tlpHotzaot.Controls.Add(Me.btnHotzaaUpdate, 1, 0)
        Me.tlpHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpHotzaot.Location = New System.Drawing.Point(3, 548)
        Me.tlpHotzaot.Name = "tlpHotzaot"
        Me.tlpHotzaot.RowCount = 1
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpHotzaot.Size = New System.Drawing.Size(986, 6)
        Me.tlpHotzaot.TabIndex = 289
        '
        'btnHotzaotList
        '
        Me.btnHotzaotList.BackColor = System.Drawing.Color.Transparent
        Me.btnHotzaotList.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnHotzaotList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotzaotList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHotzaotList.FlatAppearance.BorderSize = 0
        Me.btnHotzaotList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHotzaotList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotzaotList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHotzaotList.ForeColor = System.Drawing.Color.Lavender
        Me.btnHotzaotList.Image = My.Resources.Resources.lists
        Me.btnHotzaotList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHotzaotList.Location = New System.Drawing.Point(3, 3)
        Me.btnHotzaotList.Name = "btnHotzaotList"
        Me.btnHotzaotList.Size = New System.Drawing.Size(242, 1)
        Me.btnHotzaotList.TabIndex = 207
        Me.btnHotzaotList.Text = "רשימת הוצאות"
        Me.btnHotzaotList.UseVisualStyleBackColor = False
        '
        'btnHotzaaAdd
        '
        Me.btnHotzaaAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaAdd.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnHotzaaAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotzaaAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHotzaaAdd.FlatAppearance.BorderSize = 0
        Me.btnHotzaaAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotzaaAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHotzaaAdd.ForeColor = System.Drawing.Color.Lavender
        Me.btnHotzaaAdd.Image = My.Resources.Resources.service_echeck_add
        Me.btnHotzaaAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHotzaaAdd.Location = New System.Drawing.Point(743, 3)
        Me.btnHotzaaAdd.Name = "btnHotzaaAdd"
        Me.btnHotzaaAdd.Size = New System.Drawing.Size(240, 1)
        Me.btnHotzaaAdd.TabIndex = 203
        Me.btnHotzaaAdd.Text = "הוסף הוצאה חדשה"
        Me.btnHotzaaAdd.UseVisualStyleBackColor = False
        '
        'btnHotzaaDelete
        '
        Me.btnHotzaaDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaDelete.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnHotzaaDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotzaaDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHotzaaDelete.FlatAppearance.BorderSize = 0
        Me.btnHotzaaDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotzaaDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHotzaaDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnHotzaaDelete.Image = My.Resources.Resources.service_echeck_remove
        Me.btnHotzaaDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHotzaaDelete.Location = New System.Drawing.Point(251, 3)
        Me.btnHotzaaDelete.Name = "btnHotzaaDelete"
        Me.btnHotzaaDelete.Size = New System.Drawing.Size(240, 1)
        Me.btnHotzaaDelete.TabIndex = 206
        Me.btnHotzaaDelete.Text = "מחק הוצאה קיימת"
        Me.btnHotzaaDelete.UseVisualStyleBackColor = False
        '
        'btnHotzaaUpdate
        '
        Me.btnHotzaaUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaUpdate.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnHotzaaUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotzaaUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHotzaaUpdate.FlatAppearance.BorderSize = 0
        Me.btnHotzaaUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHotzaaUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotzaaUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHotzaaUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnHotzaaUpdate.Image = My.Resources.Resources.service_echeck_edit
        Me.btnHotzaaUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHotzaaUpdate.Location = New System.Drawing.Point(497, 3)
        Me.btnHotzaaUpdate.Name = "btnHotzaaUpdate"
        Me.btnHotzaaUpdate.Size = New System.Drawing.Size(240, 1)
        Me.btnHotzaaUpdate.TabIndex = 208
        Me.btnHotzaaUpdate.Text = "עדכן הוצאה קיימת"
        Me.btnHotzaaUpdate.UseVisualStyleBackColor = False
        '
        'tlpTakbulim
        '
        Me.tlpTakbulim.ColumnCount = 5
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTakbulim.Controls.Add(Me.btnDayarTakbulim, 4, 0)
        Me.tlpTakbulim.Controls.Add(Me.btnTakbulNew, 0, 0)
        Me.tlpTakbulim.Controls.Add(Me.btnTakbulimList, 3, 0)
        Me.tlpTakbulim.Controls.Add(Me.btnTakbulDelete, 2, 0)
        Me.tlpTakbulim.Controls.Add(Me.btnTakbulUpdate, 1, 0)
        Me.tlpTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTakbulim.Location = New System.Drawing.Point(3, 308)
        Me.tlpTakbulim.Name = "tlpTakbulim"
        Me.tlpTakbulim.RowCount = 1
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTakbulim.Size = New System.Drawing.Size(986, 174)
        Me.tlpTakbulim.TabIndex = 289
        '
        'btnDayarTakbulim
        '
        Me.btnDayarTakbulim.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarTakbulim.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarTakbulim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarTakbulim.FlatAppearance.BorderSize = 0
        Me.btnDayarTakbulim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarTakbulim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarTakbulim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarTakbulim.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarTakbulim.Image = My.Resources.Resources.preferences_contact_list
        Me.btnDayarTakbulim.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarTakbulim.Location = New System.Drawing.Point(3, 3)
        Me.btnDayarTakbulim.Name = "btnDayarTakbulim"
        Me.btnDayarTakbulim.Size = New System.Drawing.Size(192, 168)
        Me.btnDayarTakbulim.TabIndex = 206
        Me.btnDayarTakbulim.Text = "כרטיס תקבוליי דייר"
        Me.btnDayarTakbulim.UseVisualStyleBackColor = False
        '
        'btnTakbulNew
        '
        Me.btnTakbulNew.BackColor = System.Drawing.Color.Transparent
        Me.btnTakbulNew.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnTakbulNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTakbulNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTakbulNew.FlatAppearance.BorderSize = 0
        Me.btnTakbulNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTakbulNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakbulNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTakbulNew.ForeColor = System.Drawing.Color.Lavender
        Me.btnTakbulNew.Image = My.Resources.Resources.money_add
        Me.btnTakbulNew.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTakbulNew.Location = New System.Drawing.Point(792, 3)
        Me.btnTakbulNew.Name = "btnTakbulNew"
        Me.btnTakbulNew.Size = New System.Drawing.Size(191, 168)
        Me.btnTakbulNew.TabIndex = 207
        Me.btnTakbulNew.Text = "הוסף תקבול חדש"
        Me.btnTakbulNew.UseVisualStyleBackColor = False
        '
        'btnTakbulimList
        '
        Me.btnTakbulimList.BackColor = System.Drawing.Color.Transparent
        Me.btnTakbulimList.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnTakbulimList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTakbulimList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTakbulimList.FlatAppearance.BorderSize = 0
        Me.btnTakbulimList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTakbulimList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakbulimList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTakbulimList.ForeColor = System.Drawing.Color.Lavender
        Me.btnTakbulimList.Image = My.Resources.Resources.list
        Me.btnTakbulimList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTakbulimList.Location = New System.Drawing.Point(201, 3)
        Me.btnTakbulimList.Name = "btnTakbulimList"
        Me.btnTakbulimList.Size = New System.Drawing.Size(191, 168)
        Me.btnTakbulimList.TabIndex = 203
        Me.btnTakbulimList.Text = "רשימת תקבולים"
        Me.btnTakbulimList.UseVisualStyleBackColor = False
        '
        'btnTakbulDelete
        '
        Me.btnTakbulDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnTakbulDelete.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnTakbulDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTakbulDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTakbulDelete.FlatAppearance.BorderSize = 0
        Me.btnTakbulDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTakbulDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakbulDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTakbulDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnTakbulDelete.Image = My.Resources.Resources.money_delete1
        Me.btnTakbulDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTakbulDelete.Location = New System.Drawing.Point(398, 3)
        Me.btnTakbulDelete.Name = "btnTakbulDelete"
        Me.btnTakbulDelete.Size = New System.Drawing.Size(191, 168)
        Me.btnTakbulDelete.TabIndex = 208
        Me.btnTakbulDelete.Text = "מחק תקבול קיים"
        Me.btnTakbulDelete.UseVisualStyleBackColor = False
        '
        'btnTakbulUpdate
        '
        Me.btnTakbulUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnTakbulUpdate.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnTakbulUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTakbulUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTakbulUpdate.FlatAppearance.BorderSize = 0
        Me.btnTakbulUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTakbulUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakbulUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTakbulUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnTakbulUpdate.Image = My.Resources.Resources.money
        Me.btnTakbulUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTakbulUpdate.Location = New System.Drawing.Point(595, 3)
        Me.btnTakbulUpdate.Name = "btnTakbulUpdate"
        Me.btnTakbulUpdate.Size = New System.Drawing.Size(191, 168)
        Me.btnTakbulUpdate.TabIndex = 209
        Me.btnTakbulUpdate.Text = "עדכן תקבול קיים"
        Me.btnTakbulUpdate.UseVisualStyleBackColor = False
        '
        'tlpDayarim
        '
        Me.tlpDayarim.ColumnCount = 6
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpDayarim.Controls.Add(Me.btnDayarLetter, 5, 0)
        Me.tlpDayarim.Controls.Add(Me.btnDayarimList, 0, 0)
        Me.tlpDayarim.Controls.Add(Me.btnAsefa, 4, 0)
        Me.tlpDayarim.Controls.Add(Me.btnDayarUpdate, 2, 0)
        Me.tlpDayarim.Controls.Add(Me.btnDayarDelete, 3, 0)
        Me.tlpDayarim.Controls.Add(Me.btnDayarNew, 1, 0)
        Me.tlpDayarim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDayarim.Location = New System.Drawing.Point(3, 128)
        Me.tlpDayarim.Name = "tlpDayarim"
        Me.tlpDayarim.RowCount = 1
        Me.tlpDayarim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDayarim.Size = New System.Drawing.Size(986, 174)
        Me.tlpDayarim.TabIndex = 289
        '
        'btnDayarLetter
        '
        Me.btnDayarLetter.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarLetter.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarLetter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarLetter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarLetter.FlatAppearance.BorderSize = 0
        Me.btnDayarLetter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarLetter.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarLetter.Image = CType(resources.GetObject("btnDayarLetter.Image"), System.Drawing.Image)
        Me.btnDayarLetter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarLetter.Location = New System.Drawing.Point(3, 3)
        Me.btnDayarLetter.Name = "btnDayarLetter"
        Me.btnDayarLetter.Size = New System.Drawing.Size(160, 168)
        Me.btnDayarLetter.TabIndex = 208
        Me.btnDayarLetter.Text = "מכתבים לדייר"
        Me.btnDayarLetter.UseVisualStyleBackColor = False
        '
        'btnDayarimList
        '
        Me.btnDayarimList.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarimList.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarimList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarimList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarimList.FlatAppearance.BorderSize = 0
        Me.btnDayarimList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarimList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarimList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarimList.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarimList.Image = My.Resources.Resources.PEOPLE2
        Me.btnDayarimList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarimList.Location = New System.Drawing.Point(825, 3)
        Me.btnDayarimList.Name = "btnDayarimList"
        Me.btnDayarimList.Size = New System.Drawing.Size(158, 168)
        Me.btnDayarimList.TabIndex = 203
        Me.btnDayarimList.Text = "רשימת דיירים"
        Me.btnDayarimList.UseVisualStyleBackColor = False
        '
        'btnAsefa
        '
        Me.btnAsefa.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefa.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnAsefa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAsefa.FlatAppearance.BorderSize = 0
        Me.btnAsefa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefa.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefa.Image = CType(resources.GetObject("btnAsefa.Image"), System.Drawing.Image)
        Me.btnAsefa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAsefa.Location = New System.Drawing.Point(169, 3)
        Me.btnAsefa.Name = "btnAsefa"
        Me.btnAsefa.Size = New System.Drawing.Size(158, 168)
        Me.btnAsefa.TabIndex = 207
        Me.btnAsefa.Text = "אסיפת דיירים"
        Me.btnAsefa.UseVisualStyleBackColor = False
        '
        'btnDayarUpdate
        '
        Me.btnDayarUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarUpdate.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarUpdate.FlatAppearance.BorderSize = 0
        Me.btnDayarUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarUpdate.Image = My.Resources.Resources.NOTES8
        Me.btnDayarUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarUpdate.Location = New System.Drawing.Point(497, 3)
        Me.btnDayarUpdate.Name = "btnDayarUpdate"
        Me.btnDayarUpdate.Size = New System.Drawing.Size(158, 168)
        Me.btnDayarUpdate.TabIndex = 204
        Me.btnDayarUpdate.Text = "עדכן פרטי דייר"
        Me.btnDayarUpdate.UseVisualStyleBackColor = False
        '
        'btnDayarDelete
        '
        Me.btnDayarDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarDelete.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarDelete.FlatAppearance.BorderSize = 0
        Me.btnDayarDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarDelete.Image = My.Resources.Resources.UNDO
        Me.btnDayarDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarDelete.Location = New System.Drawing.Point(333, 3)
        Me.btnDayarDelete.Name = "btnDayarDelete"
        Me.btnDayarDelete.Size = New System.Drawing.Size(158, 168)
        Me.btnDayarDelete.TabIndex = 205
        Me.btnDayarDelete.Text = "מחק דייר קיים"
        Me.btnDayarDelete.UseVisualStyleBackColor = False
        '
        'btnDayarNew
        '
        Me.btnDayarNew.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarNew.BackgroundImage = My.Resources.Resources.blank_badge_blue
        Me.btnDayarNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarNew.FlatAppearance.BorderSize = 0
        Me.btnDayarNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarNew.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarNew.Image = My.Resources.Resources.THISWAY
        Me.btnDayarNew.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDayarNew.Location = New System.Drawing.Point(661, 3)
        Me.btnDayarNew.Name = "btnDayarNew"
        Me.btnDayarNew.Size = New System.Drawing.Size(158, 168)
        Me.btnDayarNew.TabIndex = 202
        Me.btnDayarNew.Text = "דייר חדש"
        Me.btnDayarNew.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblBasad, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDate, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDay, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTime, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 88)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(986, 34)
        Me.TableLayoutPanel2.TabIndex = 289
        '
        'tlpKoteret
        '
        Me.tlpKoteret.BackColor = System.Drawing.Color.Transparent
        Me.tlpKoteret.BackgroundImage = My.Resources.Resources.KoteretBar
        Me.tlpKoteret.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tlpKoteret.ColumnCount = 8
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.5!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.5!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.5!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.5!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpKoteret.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpKoteret.Controls.Add(Me.btnMesimot, 3, 0)
        Me.tlpKoteret.Controls.Add(Me.tlpTitle, 4, 0)
        Me.tlpKoteret.Controls.Add(Me.btnDayarim, 7, 0)
        Me.tlpKoteret.Controls.Add(Me.btnTakbulim, 6, 0)
        Me.tlpKoteret.Controls.Add(Me.btnHotzaot, 5, 0)
        Me.tlpKoteret.Controls.Add(Me.btnShonot, 2, 0)
        Me.tlpKoteret.Controls.Add(Me.btnMaazan, 1, 0)
        Me.tlpKoteret.Controls.Add(Me.btnNeches, 0, 0)
        Me.tlpKoteret.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpKoteret.Location = New System.Drawing.Point(3, 3)
        Me.tlpKoteret.Name = "tlpKoteret"
        Me.tlpKoteret.RowCount = 1
        Me.tlpKoteret.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpKoteret.Size = New System.Drawing.Size(986, 79)
        Me.tlpKoteret.TabIndex = 289
        '
        'btnMesimot
        '
        Me.btnMesimot.BackColor = System.Drawing.Color.Transparent
        Me.btnMesimot.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnMesimot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMesimot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMesimot.FlatAppearance.BorderSize = 0
        Me.btnMesimot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMesimot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMesimot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnMesimot.ForeColor = System.Drawing.Color.Lavender
        Me.btnMesimot.Image = My.Resources.Resources.Sales_report_32
        Me.btnMesimot.Location = New System.Drawing.Point(697, 3)
        Me.btnMesimot.Name = "btnMesimot"
        Me.btnMesimot.Size = New System.Drawing.Size(67, 73)
        Me.btnMesimot.TabIndex = 291
        Me.btnMesimot.Text = "משימות"
        Me.btnMesimot.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMesimot.UseVisualStyleBackColor = False
        '
        'tlpTitle
        '
        Me.tlpTitle.BackColor = System.Drawing.Color.Transparent
        Me.tlpTitle.ColumnCount = 1
        Me.tlpTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTitle.Controls.Add(Me.Label3, 0, 0)
        Me.tlpTitle.Controls.Add(Me.lblAddress, 0, 1)
        Me.tlpTitle.Controls.Add(Me.lblCity, 0, 2)
        Me.tlpTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTitle.Location = New System.Drawing.Point(303, 3)
        Me.tlpTitle.Name = "tlpTitle"
        Me.tlpTitle.RowCount = 3
        Me.tlpTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpTitle.Size = New System.Drawing.Size(388, 73)
        Me.tlpTitle.TabIndex = 290
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(382, 29)
        Me.Label3.TabIndex = 209
        Me.Label3.Text = "ועד הבית"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Aquamarine
        Me.lblAddress.Location = New System.Drawing.Point(3, 29)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(382, 21)
        Me.lblAddress.TabIndex = 207
        Me.lblAddress.Text = "רחוב הדוגמה 1"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCity
        '
        Me.lblCity.BackColor = System.Drawing.Color.Transparent
        Me.lblCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblCity.ForeColor = System.Drawing.Color.Aquamarine
        Me.lblCity.Location = New System.Drawing.Point(3, 50)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(382, 23)
        Me.lblCity.TabIndex = 208
        Me.lblCity.Text = "עיר לדוגמה"
        Me.lblCity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDayarim
        '
        Me.btnDayarim.BackColor = System.Drawing.Color.Transparent
        Me.btnDayarim.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnDayarim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDayarim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDayarim.FlatAppearance.BorderSize = 0
        Me.btnDayarim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDayarim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayarim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDayarim.ForeColor = System.Drawing.Color.Lavender
        Me.btnDayarim.Image = My.Resources.Resources.PEOPLE2
        Me.btnDayarim.Location = New System.Drawing.Point(3, 3)
        Me.btnDayarim.Name = "btnDayarim"
        Me.btnDayarim.Size = New System.Drawing.Size(98, 73)
        Me.btnDayarim.TabIndex = 197
        Me.btnDayarim.Text = "דיירים"
        Me.btnDayarim.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDayarim.UseVisualStyleBackColor = False
        '
        'btnTakbulim
        '
        Me.btnTakbulim.BackColor = System.Drawing.Color.Transparent
        Me.btnTakbulim.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnTakbulim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTakbulim.FlatAppearance.BorderSize = 0
        Me.btnTakbulim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTakbulim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakbulim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnTakbulim.ForeColor = System.Drawing.Color.Lavender
        Me.btnTakbulim.Image = My.Resources.Resources.emblem_money
        Me.btnTakbulim.Location = New System.Drawing.Point(107, 3)
        Me.btnTakbulim.Name = "btnTakbulim"
        Me.btnTakbulim.Size = New System.Drawing.Size(92, 73)
        Me.btnTakbulim.TabIndex = 204
        Me.btnTakbulim.Text = "תקבולים"
        Me.btnTakbulim.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTakbulim.UseVisualStyleBackColor = False
        '
        'btnHotzaot
        '
        Me.btnHotzaot.BackColor = System.Drawing.Color.Transparent
        Me.btnHotzaot.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnHotzaot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHotzaot.FlatAppearance.BorderSize = 0
        Me.btnHotzaot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHotzaot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotzaot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHotzaot.ForeColor = System.Drawing.Color.Lavender
        Me.btnHotzaot.Image = My.Resources.Resources.payment
        Me.btnHotzaot.Location = New System.Drawing.Point(205, 3)
        Me.btnHotzaot.Name = "btnHotzaot"
        Me.btnHotzaot.Size = New System.Drawing.Size(92, 73)
        Me.btnHotzaot.TabIndex = 210
        Me.btnHotzaot.Text = "הוצאות"
        Me.btnHotzaot.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnHotzaot.UseVisualStyleBackColor = False
        '
        'btnShonot
        '
        Me.btnShonot.BackColor = System.Drawing.Color.Transparent
        Me.btnShonot.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnShonot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnShonot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShonot.FlatAppearance.BorderSize = 0
        Me.btnShonot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnShonot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShonot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnShonot.ForeColor = System.Drawing.Color.Lavender
        Me.btnShonot.Image = My.Resources.Resources.misc
        Me.btnShonot.Location = New System.Drawing.Point(770, 3)
        Me.btnShonot.Name = "btnShonot"
        Me.btnShonot.Size = New System.Drawing.Size(67, 73)
        Me.btnShonot.TabIndex = 213
        Me.btnShonot.Text = "שונות"
        Me.btnShonot.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnShonot.UseVisualStyleBackColor = False
        '
        'btnMaazan
        '
        Me.btnMaazan.BackColor = System.Drawing.Color.Transparent
        Me.btnMaazan.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnMaazan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMaazan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMaazan.FlatAppearance.BorderSize = 0
        Me.btnMaazan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMaazan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMaazan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnMaazan.ForeColor = System.Drawing.Color.Lavender
        Me.btnMaazan.Image = My.Resources.Resources.report
        Me.btnMaazan.Location = New System.Drawing.Point(843, 3)
        Me.btnMaazan.Name = "btnMaazan"
        Me.btnMaazan.Size = New System.Drawing.Size(67, 73)
        Me.btnMaazan.TabIndex = 212
        Me.btnMaazan.Text = "מאזן"
        Me.btnMaazan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMaazan.UseVisualStyleBackColor = False
        '
        'btnNeches
        '
        Me.btnNeches.BackColor = System.Drawing.Color.Transparent
        Me.btnNeches.BackgroundImage = My.Resources.Resources.box_blue
        Me.btnNeches.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNeches.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNeches.FlatAppearance.BorderSize = 0
        Me.btnNeches.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNeches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNeches.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnNeches.ForeColor = System.Drawing.Color.Lavender
        Me.btnNeches.Image = My.Resources.Resources.hotel
        Me.btnNeches.Location = New System.Drawing.Point(916, 3)
        Me.btnNeches.Name = "btnNeches"
        Me.btnNeches.Size = New System.Drawing.Size(67, 73)
        Me.btnNeches.TabIndex = 214
        Me.btnNeches.Text = "נכסים"
        Me.btnNeches.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNeches.UseVisualStyleBackColor = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.tlpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "נ.ו.ב - ניהול ועד בית - גרסת דייר"
        Me.tlpMain.ResumeLayout(False)
        Me.tlpColorButtons.ResumeLayout(False)
        Me.tlpPticha.ResumeLayout(False)
        Me.tlpPticha.PerformLayout()
        Me.tlpStatus.ResumeLayout(False)
        Me.tlpStatus.PerformLayout()
        Me.tlpShonot.ResumeLayout(False)
        Me.tlpMaazan.ResumeLayout(False)
        Me.tlpNeches.ResumeLayout(False)
        Me.tlpHotzaot.ResumeLayout(False)
        Me.tlpTakbulim.ResumeLayout(False)
        Me.tlpDayarim.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tlpKoteret.ResumeLayout(False)
        Me.tlpTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
