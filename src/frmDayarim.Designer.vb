Partial Class frmDayarim
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDayarim))
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.dtgDayarim = New System.Windows.Forms.DataGridView()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtRemark = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtAvoda = New System.Windows.Forms.TextBox()
        Me.txtPel = New System.Windows.Forms.TextBox()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.cmbPaeil = New System.Windows.Forms.ComboBox()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.txtLname = New System.Windows.Forms.TextBox()
        Me.txtDayar2 = New System.Windows.Forms.TextBox()
        Me.txtDayar1 = New System.Windows.Forms.TextBox()
        Me.txtDiraNum = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.cmbYoshevRoshVaad = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbHuskam = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtNidcha = New System.Windows.Forms.TextBox()
        Me.txtNeged = New System.Windows.Forms.TextBox()
        Me.txtBead = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblSachMishtatfim = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAdate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lstDayarim = New System.Windows.Forms.ListBox()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.lstMishtatfim = New System.Windows.Forms.ListBox()
        Me.btnAsefaPrint = New System.Windows.Forms.Button()
        Me.btnAsefaNew = New System.Windows.Forms.Button()
        Me.btnAsefaSave = New System.Windows.Forms.Button()
        Me.btnAsefaDelete = New System.Windows.Forms.Button()
        Me.dtgAsefotDayarimList = New System.Windows.Forms.DataGridView()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblVaadMemberChoose = New System.Windows.Forms.Label()
        Me.lblHuskamChoose = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblSachMishtatfimChoose = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblNidcha = New System.Windows.Forms.Label()
        Me.lblNeged = New System.Windows.Forms.Label()
        Me.lblBead = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtMishtatfim = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAdateChoose = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtMessageChoose = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtSubjectCoose = New System.Windows.Forms.TextBox()
        Me.btnAsefaEmail = New System.Windows.Forms.Button()
        Me.dtgLetterNew = New System.Windows.Forms.DataGridView()
        Me.txtLdate = New System.Windows.Forms.DateTimePicker()
        Me.txtTochenLetterNew = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtToLetterNew = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnLetterEmail = New System.Windows.Forms.Button()
        Me.btnLetterPrint = New System.Windows.Forms.Button()
        Me.btnLetterNew = New System.Windows.Forms.Button()
        Me.btnLetterSave = New System.Windows.Forms.Button()
        Me.btnLetterDelete = New System.Windows.Forms.Button()
        Me.dtgDayarimLetter = New System.Windows.Forms.DataGridView()
        Me.dtgLettersHistory = New System.Windows.Forms.DataGridView()
        Me.lblLettersNote = New System.Windows.Forms.Label()
        Me.txtToHistory = New System.Windows.Forms.TextBox()
        Me.txtLdateHistory = New System.Windows.Forms.DateTimePicker()
        Me.txtTochenHistory = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.tlpPirteyDayar = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDayarim = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpAsefatDayarimNew = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpAsefotDayarim = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDayarNewLetter = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDayarimLetters = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.dtgDayarim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgAsefotDayarimList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgLetterNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgDayarimLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgLettersHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpPirteyDayar.SuspendLayout()
        Me.tlpDayarim.SuspendLayout()
        Me.tlpAsefatDayarimNew.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.tlpAsefotDayarim.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.tlpDayarNewLetter.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.tlpDayarimLetters.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(98, 25)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(666, 18)
        Me.lblPeula.TabIndex = 270
        Me.lblPeula.Text = "כותרת מתאימה לטופס דיירים"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBitul
        '
        Me.btnBitul.BackColor = System.Drawing.Color.Transparent
        Me.btnBitul.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnBitul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBitul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBitul.FlatAppearance.BorderSize = 0
        Me.btnBitul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBitul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBitul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBitul.ForeColor = System.Drawing.Color.Lavender
        Me.btnBitul.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBitul.Location = New System.Drawing.Point(3, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(51, 65)
        Me.btnBitul.TabIndex = 278
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'dtgDayarim
        '
        Me.dtgDayarim.AllowUserToAddRows = False
        Me.dtgDayarim.AllowUserToDeleteRows = False
        Me.dtgDayarim.BackgroundColor = System.Drawing.Color.White
        Me.dtgDayarim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgDayarim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgDayarim.Location = New System.Drawing.Point(3, 3)
        Me.dtgDayarim.Name = "dtgDayarim"
        Me.dtgDayarim.Size = New System.Drawing.Size(85, 19)
        Me.dtgDayarim.TabIndex = 279
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(112, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(46, 65)
        Me.btnSave.TabIndex = 281
        Me.btnSave.Text = "שמור"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(164, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(46, 65)
        Me.btnDelete.TabIndex = 280
        Me.btnDelete.Text = "מחק"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.Location = New System.Drawing.Point(216, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(46, 65)
        Me.btnUpdate.TabIndex = 282
        Me.btnUpdate.Text = "עדכן"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'txtRemark
        '
        Me.tlpPirteyDayar.SetColumnSpan(Me.txtRemark, 2)
        Me.txtRemark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRemark.ForeColor = System.Drawing.Color.Blue
        Me.txtRemark.Location = New System.Drawing.Point(3, 15)
        Me.txtRemark.Multiline = True
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtRemark.Size = New System.Drawing.Size(33, 8)
        Me.txtRemark.TabIndex = 326
        Me.txtRemark.Text = "ללא הערות"
        '
        'txtEmail
        '
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.ForeColor = System.Drawing.Color.Blue
        Me.txtEmail.Location = New System.Drawing.Point(42, 15)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(31, 20)
        Me.txtEmail.TabIndex = 325
        Me.txtEmail.Text = "tenant@mail.example"
        Me.txtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAvoda
        '
        Me.txtAvoda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAvoda.ForeColor = System.Drawing.Color.Blue
        Me.txtAvoda.Location = New System.Drawing.Point(79, 15)
        Me.txtAvoda.Name = "txtAvoda"
        Me.txtAvoda.Size = New System.Drawing.Size(5, 20)
        Me.txtAvoda.TabIndex = 324
        Me.txtAvoda.Text = "00-000000"
        '
        'txtPel
        '
        Me.txtPel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPel.ForeColor = System.Drawing.Color.Blue
        Me.txtPel.Location = New System.Drawing.Point(90, 15)
        Me.txtPel.Name = "txtPel"
        Me.txtPel.Size = New System.Drawing.Size(5, 20)
        Me.txtPel.TabIndex = 323
        Me.txtPel.Text = "000-0000000"
        '
        'txtTel
        '
        Me.txtTel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTel.ForeColor = System.Drawing.Color.Blue
        Me.txtTel.Location = New System.Drawing.Point(101, 15)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(5, 20)
        Me.txtTel.TabIndex = 322
        Me.txtTel.Text = "00-0000000"
        '
        'cmbPaeil
        '
        Me.cmbPaeil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPaeil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaeil.ForeColor = System.Drawing.Color.Blue
        Me.cmbPaeil.FormattingEnabled = True
        Me.cmbPaeil.Items.AddRange(New Object() {"כן", "לא"})
        Me.cmbPaeil.Location = New System.Drawing.Point(3, 6)
        Me.cmbPaeil.Name = "cmbPaeil"
        Me.cmbPaeil.Size = New System.Drawing.Size(15, 21)
        Me.cmbPaeil.TabIndex = 321
        '
        'cmbStatus
        '
        Me.cmbStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.ForeColor = System.Drawing.Color.Blue
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Items.AddRange(New Object() {"בעל בית", "שוכר"})
        Me.cmbStatus.Location = New System.Drawing.Point(24, 6)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(12, 21)
        Me.cmbStatus.TabIndex = 320
        '
        'txtLname
        '
        Me.txtLname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLname.ForeColor = System.Drawing.Color.Blue
        Me.txtLname.Location = New System.Drawing.Point(42, 6)
        Me.txtLname.Name = "txtLname"
        Me.txtLname.Size = New System.Drawing.Size(31, 20)
        Me.txtLname.TabIndex = 319
        Me.txtLname.Text = "פלונית"
        '
        'txtDayar2
        '
        Me.txtDayar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDayar2.ForeColor = System.Drawing.Color.Blue
        Me.txtDayar2.Location = New System.Drawing.Point(79, 6)
        Me.txtDayar2.Name = "txtDayar2"
        Me.txtDayar2.Size = New System.Drawing.Size(5, 20)
        Me.txtDayar2.TabIndex = 318
        Me.txtDayar2.Text = "אלמונית"
        '
        'txtDayar1
        '
        Me.txtDayar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDayar1.ForeColor = System.Drawing.Color.Blue
        Me.txtDayar1.Location = New System.Drawing.Point(90, 6)
        Me.txtDayar1.Name = "txtDayar1"
        Me.txtDayar1.Size = New System.Drawing.Size(5, 20)
        Me.txtDayar1.TabIndex = 317
        Me.txtDayar1.Text = "אלמוני"
        '
        'txtDiraNum
        '
        Me.txtDiraNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDiraNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtDiraNum.ForeColor = System.Drawing.Color.Green
        Me.txtDiraNum.Location = New System.Drawing.Point(101, 6)
        Me.txtDiraNum.Name = "txtDiraNum"
        Me.txtDiraNum.Size = New System.Drawing.Size(5, 20)
        Me.txtDiraNum.TabIndex = 316
        Me.txtDiraNum.Text = "11"
        Me.txtDiraNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.tlpPirteyDayar.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 3)
        Me.Label10.TabIndex = 315
        Me.Label10.Text = "הערות:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(42, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 3)
        Me.Label11.TabIndex = 314
        Me.Label11.Text = "אי-מייל:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(79, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(5, 3)
        Me.Label12.TabIndex = 313
        Me.Label12.Text = "עבודה:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(90, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(5, 3)
        Me.Label5.TabIndex = 312
        Me.Label5.Text = "נייד:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(101, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(5, 3)
        Me.Label6.TabIndex = 311
        Me.Label6.Text = "טלפון:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 3)
        Me.Label7.TabIndex = 310
        Me.Label7.Text = "פעיל:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(24, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 3)
        Me.Label8.TabIndex = 309
        Me.Label8.Text = "סטאטוס:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(42, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 3)
        Me.Label3.TabIndex = 308
        Me.Label3.Text = "*שם משפחה:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(79, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(5, 3)
        Me.Label4.TabIndex = 307
        Me.Label4.Text = "שם דייר 2:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(90, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(5, 3)
        Me.Label2.TabIndex = 306
        Me.Label2.Text = "שם דייר 1:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(101, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(5, 3)
        Me.Label1.TabIndex = 305
        Me.Label1.Text = "*מס' דירה:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Lavender
        Me.btnPrint.Image = My.Resources.Resources.printer_2
        Me.btnPrint.Location = New System.Drawing.Point(268, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(46, 65)
        Me.btnPrint.TabIndex = 284
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'cmbYoshevRoshVaad
        '
        Me.cmbYoshevRoshVaad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbYoshevRoshVaad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYoshevRoshVaad.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmbYoshevRoshVaad.FormattingEnabled = True
        Me.cmbYoshevRoshVaad.Location = New System.Drawing.Point(3, 81)
        Me.cmbYoshevRoshVaad.Name = "cmbYoshevRoshVaad"
        Me.cmbYoshevRoshVaad.Size = New System.Drawing.Size(16, 21)
        Me.cmbYoshevRoshVaad.TabIndex = 306
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 78)
        Me.Label23.TabIndex = 305
        Me.Label23.Text = "בברכה"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbHuskam
        '
        Me.cmbHuskam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbHuskam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHuskam.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmbHuskam.FormattingEnabled = True
        Me.cmbHuskam.Items.AddRange(New Object() {"כן", "לא", "נדחה"})
        Me.cmbHuskam.Location = New System.Drawing.Point(25, 81)
        Me.cmbHuskam.Name = "cmbHuskam"
        Me.cmbHuskam.Size = New System.Drawing.Size(9, 21)
        Me.cmbHuskam.TabIndex = 304
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(25, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(9, 78)
        Me.Label22.TabIndex = 303
        Me.Label22.Text = "הוסכם:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtNidcha
        '
        Me.txtNidcha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNidcha.ForeColor = System.Drawing.Color.Black
        Me.txtNidcha.Location = New System.Drawing.Point(40, 81)
        Me.txtNidcha.Name = "txtNidcha"
        Me.txtNidcha.Size = New System.Drawing.Size(1, 20)
        Me.txtNidcha.TabIndex = 302
        Me.txtNidcha.Text = "0"
        Me.txtNidcha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNeged
        '
        Me.txtNeged.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNeged.ForeColor = System.Drawing.Color.Red
        Me.txtNeged.Location = New System.Drawing.Point(45, 81)
        Me.txtNeged.Name = "txtNeged"
        Me.txtNeged.Size = New System.Drawing.Size(1, 20)
        Me.txtNeged.TabIndex = 301
        Me.txtNeged.Text = "0"
        Me.txtNeged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBead
        '
        Me.txtBead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBead.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtBead.Location = New System.Drawing.Point(50, 81)
        Me.txtBead.Name = "txtBead"
        Me.txtBead.Size = New System.Drawing.Size(1, 20)
        Me.txtBead.TabIndex = 300
        Me.txtBead.Text = "0"
        Me.txtBead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(40, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1, 78)
        Me.Label21.TabIndex = 299
        Me.Label21.Text = "נמנעו"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(45, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(1, 78)
        Me.Label20.TabIndex = 298
        Me.Label20.Text = "נגד"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(50, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(1, 78)
        Me.Label18.TabIndex = 297
        Me.Label18.Text = "בעד"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSachMishtatfim
        '
        Me.lblSachMishtatfim.AutoSize = True
        Me.lblSachMishtatfim.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblSachMishtatfim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSachMishtatfim.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSachMishtatfim.Location = New System.Drawing.Point(23, -225)
        Me.lblSachMishtatfim.Name = "lblSachMishtatfim"
        Me.lblSachMishtatfim.Size = New System.Drawing.Size(14, 234)
        Me.lblSachMishtatfim.TabIndex = 295
        Me.lblSachMishtatfim.Text = "0"
        Me.lblSachMishtatfim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(43, -225)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(6, 234)
        Me.Label17.TabIndex = 294
        Me.Label17.Text = "סך הכל השתתפו באסיפה:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(43, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(6, 156)
        Me.Label16.TabIndex = 293
        Me.Label16.Text = "תאריך אסיפה:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtAdate
        '
        Me.txtAdate.CustomFormat = "dd/MM/yyyy"
        Me.txtAdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtAdate.Location = New System.Drawing.Point(43, 159)
        Me.txtAdate.Name = "txtAdate"
        Me.txtAdate.RightToLeftLayout = True
        Me.txtAdate.Size = New System.Drawing.Size(6, 20)
        Me.txtAdate.TabIndex = 292
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Location = New System.Drawing.Point(43, 182)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(6, 130)
        Me.Label15.TabIndex = 291
        Me.Label15.Text = "תוכן אסיפה:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtMessage
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtMessage, 2)
        Me.txtMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessage.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMessage.Location = New System.Drawing.Point(3, 315)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(46, 1)
        Me.txtMessage.TabIndex = 290
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Location = New System.Drawing.Point(3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 156)
        Me.Label14.TabIndex = 289
        Me.Label14.Text = "נושא אסיפה:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtSubject
        '
        Me.txtSubject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSubject.Location = New System.Drawing.Point(3, 159)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(34, 20)
        Me.txtSubject.TabIndex = 288
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(3, -30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 169)
        Me.Label13.TabIndex = 287
        Me.Label13.Text = "משתתפים באסיפה"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 143)
        Me.Label9.TabIndex = 286
        Me.Label9.Text = "רשימת דיירים"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lstDayarim
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.lstDayarim, 2)
        Me.lstDayarim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDayarim.FormattingEnabled = True
        Me.lstDayarim.Location = New System.Drawing.Point(3, 146)
        Me.lstDayarim.Name = "lstDayarim"
        Me.lstDayarim.Size = New System.Drawing.Size(15, 1)
        Me.lstDayarim.TabIndex = 285
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.Transparent
        Me.btnUp.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.FlatAppearance.BorderSize = 0
        Me.btnUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnUp.ForeColor = System.Drawing.Color.Lavender
        Me.btnUp.Image = My.Resources.Resources.arrow_up
        Me.btnUp.Location = New System.Drawing.Point(3, 26)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(5, 1)
        Me.btnUp.TabIndex = 284
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.Color.Transparent
        Me.btnDown.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.FlatAppearance.BorderSize = 0
        Me.btnDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDown.ForeColor = System.Drawing.Color.Lavender
        Me.btnDown.Image = My.Resources.Resources.arrow_down
        Me.btnDown.Location = New System.Drawing.Point(14, 26)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(4, 1)
        Me.btnDown.TabIndex = 283
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'lstMishtatfim
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.lstMishtatfim, 2)
        Me.lstMishtatfim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMishtatfim.ForeColor = System.Drawing.Color.SteelBlue
        Me.lstMishtatfim.FormattingEnabled = True
        Me.lstMishtatfim.Location = New System.Drawing.Point(3, 142)
        Me.lstMishtatfim.Name = "lstMishtatfim"
        Me.lstMishtatfim.Size = New System.Drawing.Size(15, 1)
        Me.lstMishtatfim.TabIndex = 0
        '
        'btnAsefaPrint
        '
        Me.btnAsefaPrint.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAsefaPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefaPrint.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnAsefaPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefaPrint.FlatAppearance.BorderSize = 0
        Me.btnAsefaPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefaPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefaPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefaPrint.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefaPrint.Image = My.Resources.Resources.printer_2
        Me.btnAsefaPrint.Location = New System.Drawing.Point(246, 3)
        Me.btnAsefaPrint.Name = "btnAsefaPrint"
        Me.btnAsefaPrint.Size = New System.Drawing.Size(53, 58)
        Me.btnAsefaPrint.TabIndex = 289
        Me.btnAsefaPrint.UseVisualStyleBackColor = False
        '
        'btnAsefaNew
        '
        Me.btnAsefaNew.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAsefaNew.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefaNew.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnAsefaNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefaNew.FlatAppearance.BorderSize = 0
        Me.btnAsefaNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefaNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefaNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefaNew.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefaNew.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAsefaNew.Location = New System.Drawing.Point(126, 3)
        Me.btnAsefaNew.Name = "btnAsefaNew"
        Me.btnAsefaNew.Size = New System.Drawing.Size(53, 58)
        Me.btnAsefaNew.TabIndex = 288
        Me.btnAsefaNew.Text = "חדש"
        Me.btnAsefaNew.UseVisualStyleBackColor = False
        '
        'btnAsefaSave
        '
        Me.btnAsefaSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAsefaSave.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefaSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnAsefaSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefaSave.FlatAppearance.BorderSize = 0
        Me.btnAsefaSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefaSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefaSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefaSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefaSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAsefaSave.Location = New System.Drawing.Point(5, 3)
        Me.btnAsefaSave.Name = "btnAsefaSave"
        Me.btnAsefaSave.Size = New System.Drawing.Size(53, 58)
        Me.btnAsefaSave.TabIndex = 287
        Me.btnAsefaSave.Text = "שמור"
        Me.btnAsefaSave.UseVisualStyleBackColor = False
        '
        'btnAsefaDelete
        '
        Me.btnAsefaDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAsefaDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefaDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnAsefaDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefaDelete.FlatAppearance.BorderSize = 0
        Me.btnAsefaDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefaDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefaDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefaDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefaDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAsefaDelete.Location = New System.Drawing.Point(66, 3)
        Me.btnAsefaDelete.Name = "btnAsefaDelete"
        Me.btnAsefaDelete.Size = New System.Drawing.Size(53, 58)
        Me.btnAsefaDelete.TabIndex = 286
        Me.btnAsefaDelete.Text = "מחק"
        Me.btnAsefaDelete.UseVisualStyleBackColor = False
        '
        'dtgAsefotDayarimList
        '
        Me.dtgAsefotDayarimList.BackgroundColor = System.Drawing.Color.White
        Me.dtgAsefotDayarimList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgAsefotDayarimList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgAsefotDayarimList.Location = New System.Drawing.Point(51, 3)
        Me.dtgAsefotDayarimList.Name = "dtgAsefotDayarimList"
        Me.dtgAsefotDayarimList.Size = New System.Drawing.Size(24, 20)
        Me.dtgAsefotDayarimList.TabIndex = 316
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Location = New System.Drawing.Point(2, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(111, 1)
        Me.Label42.TabIndex = 315
        Me.Label42.Text = "ועד הבית"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVaadMemberChoose
        '
        Me.lblVaadMemberChoose.AutoSize = True
        Me.lblVaadMemberChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVaadMemberChoose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblVaadMemberChoose.Location = New System.Drawing.Point(2, 35)
        Me.lblVaadMemberChoose.Name = "lblVaadMemberChoose"
        Me.lblVaadMemberChoose.Size = New System.Drawing.Size(111, 1)
        Me.lblVaadMemberChoose.TabIndex = 314
        Me.lblVaadMemberChoose.Text = "אלמוני פלוני"
        Me.lblVaadMemberChoose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHuskamChoose
        '
        Me.lblHuskamChoose.AutoSize = True
        Me.lblHuskamChoose.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHuskamChoose.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHuskamChoose.Location = New System.Drawing.Point(119, 28)
        Me.lblHuskamChoose.Name = "lblHuskamChoose"
        Me.lblHuskamChoose.Size = New System.Drawing.Size(43, 1)
        Me.lblHuskamChoose.TabIndex = 313
        Me.lblHuskamChoose.Text = "כן"
        Me.lblHuskamChoose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Location = New System.Drawing.Point(119, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 1)
        Me.Label39.TabIndex = 312
        Me.Label39.Text = "הוסכם:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSachMishtatfimChoose
        '
        Me.lblSachMishtatfimChoose.AutoSize = True
        Me.lblSachMishtatfimChoose.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSachMishtatfimChoose.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSachMishtatfimChoose.Location = New System.Drawing.Point(168, 28)
        Me.lblSachMishtatfimChoose.Name = "lblSachMishtatfimChoose"
        Me.lblSachMishtatfimChoose.Size = New System.Drawing.Size(57, 1)
        Me.lblSachMishtatfimChoose.TabIndex = 311
        Me.lblSachMishtatfimChoose.Text = "111"
        Me.lblSachMishtatfimChoose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(168, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 1)
        Me.Label36.TabIndex = 309
        Me.Label36.Text = "השתתפו:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblNidcha
        '
        Me.lblNidcha.AutoSize = True
        Me.lblNidcha.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNidcha.Location = New System.Drawing.Point(231, 28)
        Me.lblNidcha.Name = "lblNidcha"
        Me.lblNidcha.Size = New System.Drawing.Size(42, 1)
        Me.lblNidcha.TabIndex = 308
        Me.lblNidcha.Text = "0"
        Me.lblNidcha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNeged
        '
        Me.lblNeged.AutoSize = True
        Me.lblNeged.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNeged.ForeColor = System.Drawing.Color.Red
        Me.lblNeged.Location = New System.Drawing.Point(279, 28)
        Me.lblNeged.Name = "lblNeged"
        Me.lblNeged.Size = New System.Drawing.Size(38, 1)
        Me.lblNeged.TabIndex = 307
        Me.lblNeged.Text = "0"
        Me.lblNeged.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBead
        '
        Me.lblBead.AutoSize = True
        Me.lblBead.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblBead.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblBead.Location = New System.Drawing.Point(323, 28)
        Me.lblBead.Name = "lblBead"
        Me.lblBead.Size = New System.Drawing.Size(1, 1)
        Me.lblBead.TabIndex = 306
        Me.lblBead.Text = "0"
        Me.lblBead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(231, 35)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 1)
        Me.Label32.TabIndex = 305
        Me.Label32.Text = "נמנעו:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(279, 35)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 1)
        Me.Label31.TabIndex = 304
        Me.Label31.Text = "נגד:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(323, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(1, 1)
        Me.Label30.TabIndex = 303
        Me.Label30.Text = "בעד:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label29, 6)
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(2, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(213, 13)
        Me.Label29.TabIndex = 302
        Me.Label29.Text = "תוצאות הצבעה:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label28.Location = New System.Drawing.Point(221, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(1, 13)
        Me.Label28.TabIndex = 301
        Me.Label28.Text = "השתתפו באסיפה:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtMishtatfim
        '
        Me.txtMishtatfim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMishtatfim.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMishtatfim.Location = New System.Drawing.Point(221, 38)
        Me.txtMishtatfim.Multiline = True
        Me.txtMishtatfim.Name = "txtMishtatfim"
        Me.TableLayoutPanel5.SetRowSpan(Me.txtMishtatfim, 2)
        Me.txtMishtatfim.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMishtatfim.Size = New System.Drawing.Size(1, 1)
        Me.txtMishtatfim.TabIndex = 300
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(221, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(1, 13)
        Me.Label25.TabIndex = 299
        Me.Label25.Text = "תאריך אסיפה:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtAdateChoose
        '
        Me.txtAdateChoose.CustomFormat = "dd/MM/yyyy"
        Me.txtAdateChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAdateChoose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtAdateChoose.Location = New System.Drawing.Point(221, 16)
        Me.txtAdateChoose.Name = "txtAdateChoose"
        Me.txtAdateChoose.RightToLeftLayout = True
        Me.txtAdateChoose.Size = New System.Drawing.Size(1, 20)
        Me.txtAdateChoose.TabIndex = 298
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label26, 7)
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label26.Location = New System.Drawing.Point(2, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 39)
        Me.Label26.TabIndex = 297
        Me.Label26.Text = "תוכן אסיפה:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtMessageChoose
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.txtMessageChoose, 7)
        Me.txtMessageChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessageChoose.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMessageChoose.Location = New System.Drawing.Point(2, 81)
        Me.txtMessageChoose.Multiline = True
        Me.txtMessageChoose.Name = "txtMessageChoose"
        Me.txtMessageChoose.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessageChoose.Size = New System.Drawing.Size(37, 1)
        Me.txtMessageChoose.TabIndex = 296
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label27, 6)
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(213, 13)
        Me.Label27.TabIndex = 295
        Me.Label27.Text = "נושא אסיפה:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtSubjectCoose
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.txtSubjectCoose, 6)
        Me.txtSubjectCoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubjectCoose.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSubjectCoose.Location = New System.Drawing.Point(2, 16)
        Me.txtSubjectCoose.Name = "txtSubjectCoose"
        Me.txtSubjectCoose.Size = New System.Drawing.Size(213, 20)
        Me.txtSubjectCoose.TabIndex = 294
        '
        'btnAsefaEmail
        '
        Me.btnAsefaEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAsefaEmail.BackColor = System.Drawing.Color.Transparent
        Me.btnAsefaEmail.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnAsefaEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAsefaEmail.FlatAppearance.BorderSize = 0
        Me.btnAsefaEmail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAsefaEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsefaEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAsefaEmail.ForeColor = System.Drawing.Color.Lavender
        Me.btnAsefaEmail.Location = New System.Drawing.Point(186, 3)
        Me.btnAsefaEmail.Name = "btnAsefaEmail"
        Me.btnAsefaEmail.Size = New System.Drawing.Size(53, 58)
        Me.btnAsefaEmail.TabIndex = 291
        Me.btnAsefaEmail.Text = "אימייל"
        Me.btnAsefaEmail.UseVisualStyleBackColor = False
        '
        'dtgLetterNew
        '
        Me.dtgLetterNew.BackgroundColor = System.Drawing.Color.White
        Me.dtgLetterNew.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgLetterNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgLetterNew.Location = New System.Drawing.Point(68, 3)
        Me.dtgLetterNew.Name = "dtgLetterNew"
        Me.dtgLetterNew.Size = New System.Drawing.Size(16, 14)
        Me.dtgLetterNew.TabIndex = 315
        '
        'txtLdate
        '
        Me.txtLdate.CustomFormat = "dd/MM/yyyy"
        Me.txtLdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtLdate.Location = New System.Drawing.Point(3, 81)
        Me.txtLdate.Name = "txtLdate"
        Me.txtLdate.RightToLeftLayout = True
        Me.txtLdate.Size = New System.Drawing.Size(6, 20)
        Me.txtLdate.TabIndex = 314
        '
        'txtTochenLetterNew
        '
        Me.TableLayoutPanel6.SetColumnSpan(Me.txtTochenLetterNew, 2)
        Me.txtTochenLetterNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTochenLetterNew.Location = New System.Drawing.Point(3, 120)
        Me.txtTochenLetterNew.Multiline = True
        Me.txtTochenLetterNew.Name = "txtTochenLetterNew"
        Me.txtTochenLetterNew.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTochenLetterNew.Size = New System.Drawing.Size(53, 1)
        Me.txtTochenLetterNew.TabIndex = 313
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.Label35, 2)
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(3, 104)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 13)
        Me.Label35.TabIndex = 312
        Me.Label35.Text = "תוכן:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(6, 78)
        Me.Label34.TabIndex = 311
        Me.Label34.Text = "תאריך:"
        '
        'txtToLetterNew
        '
        Me.txtToLetterNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtToLetterNew.Location = New System.Drawing.Point(15, 81)
        Me.txtToLetterNew.Name = "txtToLetterNew"
        Me.txtToLetterNew.Size = New System.Drawing.Size(41, 20)
        Me.txtToLetterNew.TabIndex = 310
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(15, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 78)
        Me.Label33.TabIndex = 309
        Me.Label33.Text = "לכבוד:"
        '
        'btnLetterEmail
        '
        Me.btnLetterEmail.BackColor = System.Drawing.Color.Transparent
        Me.btnLetterEmail.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLetterEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLetterEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLetterEmail.FlatAppearance.BorderSize = 0
        Me.btnLetterEmail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLetterEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLetterEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLetterEmail.ForeColor = System.Drawing.Color.Lavender
        Me.btnLetterEmail.Location = New System.Drawing.Point(160, 3)
        Me.btnLetterEmail.Name = "btnLetterEmail"
        Me.btnLetterEmail.Size = New System.Drawing.Size(45, 58)
        Me.btnLetterEmail.TabIndex = 297
        Me.btnLetterEmail.Text = "אימייל"
        Me.btnLetterEmail.UseVisualStyleBackColor = False
        '
        'btnLetterPrint
        '
        Me.btnLetterPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnLetterPrint.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLetterPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLetterPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLetterPrint.FlatAppearance.BorderSize = 0
        Me.btnLetterPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLetterPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLetterPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLetterPrint.ForeColor = System.Drawing.Color.Lavender
        Me.btnLetterPrint.Image = My.Resources.Resources.printer_2
        Me.btnLetterPrint.Location = New System.Drawing.Point(211, 3)
        Me.btnLetterPrint.Name = "btnLetterPrint"
        Me.btnLetterPrint.Size = New System.Drawing.Size(45, 58)
        Me.btnLetterPrint.TabIndex = 296
        Me.btnLetterPrint.UseVisualStyleBackColor = False
        '
        'btnLetterNew
        '
        Me.btnLetterNew.BackColor = System.Drawing.Color.Transparent
        Me.btnLetterNew.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLetterNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLetterNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLetterNew.FlatAppearance.BorderSize = 0
        Me.btnLetterNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLetterNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLetterNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLetterNew.ForeColor = System.Drawing.Color.Lavender
        Me.btnLetterNew.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLetterNew.Location = New System.Drawing.Point(109, 3)
        Me.btnLetterNew.Name = "btnLetterNew"
        Me.btnLetterNew.Size = New System.Drawing.Size(45, 58)
        Me.btnLetterNew.TabIndex = 295
        Me.btnLetterNew.Text = "חדש"
        Me.btnLetterNew.UseVisualStyleBackColor = False
        '
        'btnLetterSave
        '
        Me.btnLetterSave.BackColor = System.Drawing.Color.Transparent
        Me.btnLetterSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLetterSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLetterSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLetterSave.FlatAppearance.BorderSize = 0
        Me.btnLetterSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLetterSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLetterSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLetterSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnLetterSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLetterSave.Location = New System.Drawing.Point(3, 3)
        Me.btnLetterSave.Name = "btnLetterSave"
        Me.btnLetterSave.Size = New System.Drawing.Size(49, 58)
        Me.btnLetterSave.TabIndex = 294
        Me.btnLetterSave.Text = "שמור"
        Me.btnLetterSave.UseVisualStyleBackColor = False
        '
        'btnLetterDelete
        '
        Me.btnLetterDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnLetterDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLetterDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLetterDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLetterDelete.FlatAppearance.BorderSize = 0
        Me.btnLetterDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLetterDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLetterDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLetterDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnLetterDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLetterDelete.Location = New System.Drawing.Point(58, 3)
        Me.btnLetterDelete.Name = "btnLetterDelete"
        Me.btnLetterDelete.Size = New System.Drawing.Size(45, 58)
        Me.btnLetterDelete.TabIndex = 293
        Me.btnLetterDelete.Text = "מחק"
        Me.btnLetterDelete.UseVisualStyleBackColor = False
        '
        'dtgDayarimLetter
        '
        Me.dtgDayarimLetter.BackgroundColor = System.Drawing.Color.White
        Me.dtgDayarimLetter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgDayarimLetter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgDayarimLetter.Location = New System.Drawing.Point(61, 3)
        Me.dtgDayarimLetter.Name = "dtgDayarimLetter"
        Me.dtgDayarimLetter.Size = New System.Drawing.Size(14, 20)
        Me.dtgDayarimLetter.TabIndex = 319
        '
        'dtgLettersHistory
        '
        Me.dtgLettersHistory.AllowUserToAddRows = False
        Me.dtgLettersHistory.BackgroundColor = System.Drawing.Color.White
        Me.dtgLettersHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel8.SetColumnSpan(Me.dtgLettersHistory, 2)
        Me.dtgLettersHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgLettersHistory.Location = New System.Drawing.Point(3, 94)
        Me.dtgLettersHistory.Name = "dtgLettersHistory"
        Me.dtgLettersHistory.Size = New System.Drawing.Size(46, 1)
        Me.dtgLettersHistory.TabIndex = 318
        '
        'lblLettersNote
        '
        Me.lblLettersNote.AutoSize = True
        Me.TableLayoutPanel8.SetColumnSpan(Me.lblLettersNote, 2)
        Me.lblLettersNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLettersNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblLettersNote.Location = New System.Drawing.Point(3, 0)
        Me.lblLettersNote.Name = "lblLettersNote"
        Me.lblLettersNote.Size = New System.Drawing.Size(46, 91)
        Me.lblLettersNote.TabIndex = 317
        Me.lblLettersNote.Text = "אין מכתבים להצגה לדייר זה"
        Me.lblLettersNote.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtToHistory
        '
        Me.txtToHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtToHistory.Location = New System.Drawing.Point(12, 116)
        Me.txtToHistory.Name = "txtToHistory"
        Me.txtToHistory.Size = New System.Drawing.Size(37, 20)
        Me.txtToHistory.TabIndex = 315
        '
        'txtLdateHistory
        '
        Me.txtLdateHistory.CustomFormat = "dd/MM/yyyy"
        Me.txtLdateHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLdateHistory.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtLdateHistory.Location = New System.Drawing.Point(3, 116)
        Me.txtLdateHistory.Name = "txtLdateHistory"
        Me.txtLdateHistory.RightToLeftLayout = True
        Me.txtLdateHistory.Size = New System.Drawing.Size(3, 20)
        Me.txtLdateHistory.TabIndex = 314
        '
        'txtTochenHistory
        '
        Me.TableLayoutPanel8.SetColumnSpan(Me.txtTochenHistory, 2)
        Me.txtTochenHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTochenHistory.Location = New System.Drawing.Point(3, 155)
        Me.txtTochenHistory.Multiline = True
        Me.txtTochenHistory.Name = "txtTochenHistory"
        Me.txtTochenHistory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTochenHistory.Size = New System.Drawing.Size(46, 1)
        Me.txtTochenHistory.TabIndex = 313
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.TableLayoutPanel8.SetColumnSpan(Me.Label38, 2)
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(3, 139)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 13)
        Me.Label38.TabIndex = 312
        Me.Label38.Text = "תוכן:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(3, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(3, 78)
        Me.Label40.TabIndex = 311
        Me.Label40.Text = "תאריך:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Location = New System.Drawing.Point(12, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(37, 78)
        Me.Label41.TabIndex = 309
        Me.Label41.Text = "לכבוד:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.PEOPLE2
        Me.PictureBox1.Location = New System.Drawing.Point(840, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 299
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.PEOPLE2
        Me.PictureBox2.Location = New System.Drawing.Point(18, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 300
        Me.PictureBox2.TabStop = False
        '
        'btnVideo
        '
        Me.btnVideo.BackColor = System.Drawing.Color.Transparent
        Me.btnVideo.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVideo.FlatAppearance.BorderSize = 0
        Me.btnVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.Lavender
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
        Me.btnVideo.Location = New System.Drawing.Point(60, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(46, 65)
        Me.btnVideo.TabIndex = 333
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'tlpPirteyDayar
        '
        Me.tlpPirteyDayar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpPirteyDayar.ColumnCount = 6
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.66944!))
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.6683!))
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.6683!))
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.66817!))
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.6629!))
        Me.tlpPirteyDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.6629!))
        Me.tlpPirteyDayar.Controls.Add(Me.txtRemark, 4, 3)
        Me.tlpPirteyDayar.Controls.Add(Me.Label1, 0, 0)
        Me.tlpPirteyDayar.Controls.Add(Me.Label10, 4, 2)
        Me.tlpPirteyDayar.Controls.Add(Me.txtEmail, 3, 3)
        Me.tlpPirteyDayar.Controls.Add(Me.txtDiraNum, 0, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.cmbPaeil, 5, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.Label11, 3, 2)
        Me.tlpPirteyDayar.Controls.Add(Me.txtAvoda, 2, 3)
        Me.tlpPirteyDayar.Controls.Add(Me.cmbStatus, 4, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.Label6, 0, 2)
        Me.tlpPirteyDayar.Controls.Add(Me.Label7, 5, 0)
        Me.tlpPirteyDayar.Controls.Add(Me.txtLname, 3, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.txtPel, 1, 3)
        Me.tlpPirteyDayar.Controls.Add(Me.txtTel, 0, 3)
        Me.tlpPirteyDayar.Controls.Add(Me.Label8, 4, 0)
        Me.tlpPirteyDayar.Controls.Add(Me.Label2, 1, 0)
        Me.tlpPirteyDayar.Controls.Add(Me.txtDayar2, 2, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.txtDayar1, 1, 1)
        Me.tlpPirteyDayar.Controls.Add(Me.Label3, 3, 0)
        Me.tlpPirteyDayar.Controls.Add(Me.Label12, 2, 2)
        Me.tlpPirteyDayar.Controls.Add(Me.Label5, 1, 2)
        Me.tlpPirteyDayar.Controls.Add(Me.Label4, 2, 0)
        Me.tlpPirteyDayar.Location = New System.Drawing.Point(5, 345)
        Me.tlpPirteyDayar.Name = "tlpPirteyDayar"
        Me.tlpPirteyDayar.RowCount = 4
        Me.tlpPirteyDayar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpPirteyDayar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpPirteyDayar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpPirteyDayar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.tlpPirteyDayar.Size = New System.Drawing.Size(882, 150)
        Me.tlpPirteyDayar.TabIndex = 334
        '
        'tlpDayarim
        '
        Me.tlpDayarim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpDayarim.ColumnCount = 1
        Me.tlpDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDayarim.Controls.Add(Me.dtgDayarim, 0, 0)
        Me.tlpDayarim.Location = New System.Drawing.Point(5, 60)
        Me.tlpDayarim.Name = "tlpDayarim"
        Me.tlpDayarim.RowCount = 1
        Me.tlpDayarim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDayarim.Size = New System.Drawing.Size(882, 280)
        Me.tlpDayarim.TabIndex = 335
        '
        'tlpAsefatDayarimNew
        '
        Me.tlpAsefatDayarimNew.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpAsefatDayarimNew.ColumnCount = 2
        Me.tlpAsefatDayarimNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpAsefatDayarimNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpAsefatDayarimNew.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.tlpAsefatDayarimNew.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.tlpAsefatDayarimNew.Location = New System.Drawing.Point(5, 60)
        Me.tlpAsefatDayarimNew.Name = "tlpAsefatDayarimNew"
        Me.tlpAsefatDayarimNew.RowCount = 1
        Me.tlpAsefatDayarimNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAsefatDayarimNew.Size = New System.Drawing.Size(882, 435)
        Me.tlpAsefatDayarimNew.TabIndex = 336
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lstDayarim, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDown, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUp, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lstMishtatfim, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(67, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.91194!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.17612!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.91194!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(21, 18)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.80952!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.19048!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(58, 18)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.83108!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.16892!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.txtAdate, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSubject, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtMessage, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSachMishtatfim, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(52, 9)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.cmbYoshevRoshVaad, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label23, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cmbHuskam, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label22, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtBead, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtNidcha, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtNeged, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 18)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(52, 1)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'tlpAsefotDayarim
        '
        Me.tlpAsefotDayarim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpAsefotDayarim.ColumnCount = 2
        Me.tlpAsefotDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.69116!))
        Me.tlpAsefotDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.30884!))
        Me.tlpAsefotDayarim.Controls.Add(Me.dtgAsefotDayarimList, 0, 0)
        Me.tlpAsefotDayarim.Controls.Add(Me.TableLayoutPanel5, 1, 0)
        Me.tlpAsefotDayarim.Location = New System.Drawing.Point(5, 60)
        Me.tlpAsefotDayarim.Name = "tlpAsefotDayarim"
        Me.tlpAsefotDayarim.RowCount = 1
        Me.tlpAsefotDayarim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAsefotDayarim.Size = New System.Drawing.Size(882, 435)
        Me.tlpAsefotDayarim.TabIndex = 337
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 7
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.28502!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.71498!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtSubjectCoose, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label42, 6, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblVaadMemberChoose, 6, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtAdateChoose, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblHuskamChoose, 5, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label39, 5, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtMessageChoose, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.lblSachMishtatfimChoose, 4, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label36, 4, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtMishtatfim, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.lblNidcha, 3, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label29, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label32, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.lblNeged, 2, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label30, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.lblBead, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label31, 2, 5)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 7
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(42, 20)
        Me.TableLayoutPanel5.TabIndex = 317
        '
        'tlpDayarNewLetter
        '
        Me.tlpDayarNewLetter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpDayarNewLetter.ColumnCount = 2
        Me.tlpDayarNewLetter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.27315!))
        Me.tlpDayarNewLetter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 73.72685!))
        Me.tlpDayarNewLetter.Controls.Add(Me.dtgLetterNew, 0, 0)
        Me.tlpDayarNewLetter.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.tlpDayarNewLetter.Location = New System.Drawing.Point(5, 60)
        Me.tlpDayarNewLetter.Name = "tlpDayarNewLetter"
        Me.tlpDayarNewLetter.RowCount = 1
        Me.tlpDayarNewLetter.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDayarNewLetter.Size = New System.Drawing.Size(882, 435)
        Me.tlpDayarNewLetter.TabIndex = 338
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.96!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.04!))
        Me.TableLayoutPanel6.Controls.Add(Me.txtTochenLetterNew, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.txtLdate, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtToLetterNew, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label34, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(59, 14)
        Me.TableLayoutPanel6.TabIndex = 316
        '
        'tlpDayarimLetters
        '
        Me.tlpDayarimLetters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpDayarimLetters.ColumnCount = 2
        Me.tlpDayarimLetters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.2181!))
        Me.tlpDayarimLetters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 73.78191!))
        Me.tlpDayarimLetters.Controls.Add(Me.dtgDayarimLetter, 0, 0)
        Me.tlpDayarimLetters.Controls.Add(Me.TableLayoutPanel8, 1, 0)
        Me.tlpDayarimLetters.Location = New System.Drawing.Point(5, 60)
        Me.tlpDayarimLetters.Name = "tlpDayarimLetters"
        Me.tlpDayarimLetters.RowCount = 1
        Me.tlpDayarimLetters.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDayarimLetters.Size = New System.Drawing.Size(882, 435)
        Me.tlpDayarimLetters.TabIndex = 339
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 83.01887!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.98113!))
        Me.TableLayoutPanel8.Controls.Add(Me.txtTochenHistory, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.txtLdateHistory, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label38, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.txtToHistory, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.dtgLettersHistory, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.lblLettersNote, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label41, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label40, 1, 2)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 6
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(52, 20)
        Me.TableLayoutPanel8.TabIndex = 320
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel7.ColumnCount = 6
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.Controls.Add(Me.btnPrint, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnUpdate, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnDelete, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnSave, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnBitul, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVideo, 4, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(5, 499)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(317, 71)
        Me.TableLayoutPanel7.TabIndex = 340
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel9.ColumnCount = 5
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.btnLetterSave, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLetterDelete, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLetterNew, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLetterEmail, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLetterPrint, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(325, 502)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(259, 64)
        Me.TableLayoutPanel9.TabIndex = 341
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel10.ColumnCount = 5
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.btnAsefaPrint, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAsefaEmail, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAsefaNew, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAsefaDelete, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAsefaSave, 4, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(587, 502)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(302, 64)
        Me.TableLayoutPanel10.TabIndex = 342
        '
        'frmDayarim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.TableLayoutPanel10)
        Me.Controls.Add(Me.TableLayoutPanel9)
        Me.Controls.Add(Me.TableLayoutPanel7)
        Me.Controls.Add(Me.tlpDayarimLetters)
        Me.Controls.Add(Me.tlpDayarNewLetter)
        Me.Controls.Add(Me.tlpAsefotDayarim)
        Me.Controls.Add(Me.tlpAsefatDayarimNew)
        Me.Controls.Add(Me.tlpDayarim)
        Me.Controls.Add(Me.tlpPirteyDayar)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDayarim"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "דיירים"
        CType(Me.dtgDayarim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgAsefotDayarimList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgLetterNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgDayarimLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgLettersHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpPirteyDayar.ResumeLayout(False)
        Me.tlpPirteyDayar.PerformLayout()
        Me.tlpDayarim.ResumeLayout(False)
        Me.tlpAsefatDayarimNew.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.tlpAsefotDayarim.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.tlpDayarNewLetter.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.tlpDayarimLetters.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
