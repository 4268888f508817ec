<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHotzaot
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.dtgHotzaot = New System.Windows.Forms.DataGridView()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.btnPrintHotzaotList = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txtTo = New System.Windows.Forms.DateTimePicker()
        Me.txtFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSachSchum = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHdate = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbSugHotzaa = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPerut = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSapak = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtKabala = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbOfenTashlum = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPdate = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtSchum = New System.Windows.Forms.TextBox()
        Me.pnlChecks = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtCheckNum = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBankNum = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSnifNum = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCheshbonNum = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlpHotzaot = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpHotzaaNew = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgHotzaot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChecks.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tlpHotzaot.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tlpHotzaaNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.payment
        Me.PictureBox2.Location = New System.Drawing.Point(19, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 301
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.payment
        Me.PictureBox1.Location = New System.Drawing.Point(839, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 302
        Me.PictureBox1.TabStop = False
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(113, 18)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(666, 23)
        Me.lblPeula.TabIndex = 303
        Me.lblPeula.Text = "כותרת מתאימה לטופס הוצאות"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgHotzaot
        '
        Me.dtgHotzaot.AllowUserToAddRows = False
        Me.dtgHotzaot.AllowUserToDeleteRows = False
        Me.dtgHotzaot.BackgroundColor = System.Drawing.Color.White
        Me.dtgHotzaot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgHotzaot.Location = New System.Drawing.Point(3, 3)
        Me.dtgHotzaot.MultiSelect = False
        Me.dtgHotzaot.Name = "dtgHotzaot"
        Me.dtgHotzaot.Size = New System.Drawing.Size(862, 294)
        Me.dtgHotzaot.TabIndex = 304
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
        Me.btnBitul.Location = New System.Drawing.Point(3, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 305
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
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
        Me.btnVideo.Location = New System.Drawing.Point(62, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 306
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'btnPrintHotzaotList
        '
        Me.btnPrintHotzaotList.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPrintHotzaotList.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintHotzaotList.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnPrintHotzaotList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPrintHotzaotList.FlatAppearance.BorderSize = 0
        Me.btnPrintHotzaotList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrintHotzaotList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintHotzaotList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnPrintHotzaotList.ForeColor = System.Drawing.Color.Lavender
        Me.btnPrintHotzaotList.Image = My.Resources.Resources.printer_2
        Me.btnPrintHotzaotList.Location = New System.Drawing.Point(121, 3)
        Me.btnPrintHotzaotList.Name = "btnPrintHotzaotList"
        Me.btnPrintHotzaotList.Size = New System.Drawing.Size(53, 72)
        Me.btnPrintHotzaotList.TabIndex = 307
        Me.btnPrintHotzaotList.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(180, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(53, 72)
        Me.btnDelete.TabIndex = 308
        Me.btnDelete.Text = "מחק"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.Location = New System.Drawing.Point(239, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(53, 72)
        Me.btnUpdate.TabIndex = 309
        Me.btnUpdate.Text = "עדכן"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(298, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(53, 72)
        Me.btnSave.TabIndex = 310
        Me.btnSave.Text = "שמור"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtTo
        '
        Me.txtTo.CustomFormat = "dd/MM/yyyy"
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtTo.Location = New System.Drawing.Point(103, 35)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.RightToLeftLayout = True
        Me.txtTo.Size = New System.Drawing.Size(69, 20)
        Me.txtTo.TabIndex = 311
        '
        'txtFrom
        '
        Me.txtFrom.CustomFormat = "dd/MM/yyyy"
        Me.txtFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFrom.Location = New System.Drawing.Point(178, 35)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.RightToLeftLayout = True
        Me.txtFrom.Size = New System.Drawing.Size(70, 20)
        Me.txtFrom.TabIndex = 312
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCyan
        Me.Label1.Location = New System.Drawing.Point(178, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 32)
        Me.Label1.TabIndex = 313
        Me.Label1.Text = "מתאריך:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightCyan
        Me.Label2.Location = New System.Drawing.Point(103, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 32)
        Me.Label2.TabIndex = 314
        Me.Label2.Text = "עד תאריך:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me.btnShow.Size = New System.Drawing.Size(94, 58)
        Me.btnShow.TabIndex = 315
        Me.btnShow.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightCyan
        Me.Label3.Location = New System.Drawing.Point(208, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 32)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "סך הכל:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightCyan
        Me.Label4.Location = New System.Drawing.Point(208, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 32)
        Me.Label4.TabIndex = 317
        Me.Label4.Text = "סה""כ סכום:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSachSchum
        '
        Me.lblSachSchum.BackColor = System.Drawing.Color.Transparent
        Me.lblSachSchum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachSchum.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSachSchum.ForeColor = System.Drawing.Color.Aqua
        Me.lblSachSchum.Location = New System.Drawing.Point(151, 32)
        Me.lblSachSchum.Name = "lblSachSchum"
        Me.lblSachSchum.Size = New System.Drawing.Size(51, 32)
        Me.lblSachSchum.TabIndex = 318
        Me.lblSachSchum.Text = "0.00"
        Me.lblSachSchum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCount.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Aqua
        Me.lblCount.Location = New System.Drawing.Point(151, 0)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(51, 32)
        Me.lblCount.TabIndex = 319
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.LightCyan
        Me.Label7.Location = New System.Drawing.Point(101, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 32)
        Me.Label7.TabIndex = 320
        Me.Label7.Text = "ש""ח"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.LightCyan
        Me.Label8.Location = New System.Drawing.Point(101, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 32)
        Me.Label8.TabIndex = 321
        Me.Label8.Text = "פעולות"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSearch
        '
        Me.txtSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSearch.Location = New System.Drawing.Point(3, 35)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(92, 20)
        Me.txtSearch.TabIndex = 322
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSearch.Font = New System.Drawing.Font("Narkisim", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSearch.ForeColor = System.Drawing.Color.LightBlue
        Me.lblSearch.Location = New System.Drawing.Point(3, 0)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(92, 32)
        Me.lblSearch.TabIndex = 323
        Me.lblSearch.Text = "חפש:"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(761, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 20)
        Me.Label11.TabIndex = 324
        Me.Label11.Text = "ת.הוצאה:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtHdate
        '
        Me.txtHdate.CustomFormat = "dd/MM/yyyy"
        Me.txtHdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtHdate.Location = New System.Drawing.Point(761, 23)
        Me.txtHdate.Name = "txtHdate"
        Me.txtHdate.RightToLeftLayout = True
        Me.txtHdate.Size = New System.Drawing.Size(104, 20)
        Me.txtHdate.TabIndex = 325
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(621, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 20)
        Me.Label13.TabIndex = 326
        Me.Label13.Text = "סוג הוצאה:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbSugHotzaa
        '
        Me.cmbSugHotzaa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSugHotzaa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSugHotzaa.ForeColor = System.Drawing.Color.Blue
        Me.cmbSugHotzaa.FormattingEnabled = True
        Me.cmbSugHotzaa.Location = New System.Drawing.Point(621, 23)
        Me.cmbSugHotzaa.Name = "cmbSugHotzaa"
        Me.cmbSugHotzaa.Size = New System.Drawing.Size(134, 21)
        Me.cmbSugHotzaa.TabIndex = 327
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(371, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(244, 20)
        Me.Label14.TabIndex = 328
        Me.Label14.Text = "פירוט:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtPerut
        '
        Me.txtPerut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPerut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPerut.Location = New System.Drawing.Point(371, 23)
        Me.txtPerut.Name = "txtPerut"
        Me.txtPerut.Size = New System.Drawing.Size(244, 20)
        Me.txtPerut.TabIndex = 329
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(231, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 20)
        Me.Label5.TabIndex = 330
        Me.Label5.Text = "ספק:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtSapak
        '
        Me.txtSapak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSapak.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSapak.Location = New System.Drawing.Point(231, 23)
        Me.txtSapak.Name = "txtSapak"
        Me.txtSapak.Size = New System.Drawing.Size(134, 20)
        Me.txtSapak.TabIndex = 331
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(131, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 20)
        Me.Label6.TabIndex = 332
        Me.Label6.Text = "מס' קבלה:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtKabala
        '
        Me.txtKabala.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKabala.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKabala.Location = New System.Drawing.Point(131, 23)
        Me.txtKabala.Name = "txtKabala"
        Me.txtKabala.Size = New System.Drawing.Size(94, 20)
        Me.txtKabala.TabIndex = 333
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 20)
        Me.Label15.TabIndex = 334
        Me.Label15.Text = "אופן תשלום:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbOfenTashlum
        '
        Me.cmbOfenTashlum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOfenTashlum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOfenTashlum.ForeColor = System.Drawing.Color.Blue
        Me.cmbOfenTashlum.FormattingEnabled = True
        Me.cmbOfenTashlum.Items.AddRange(New Object() {"מזומן", "המחאה", "ה.בנקאית", "הוראת קבע", "אשראי", "תשלום מחשבון"})
        Me.cmbOfenTashlum.Location = New System.Drawing.Point(3, 23)
        Me.cmbOfenTashlum.Name = "cmbOfenTashlum"
        Me.cmbOfenTashlum.Size = New System.Drawing.Size(122, 21)
        Me.cmbOfenTashlum.TabIndex = 335
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(761, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 20)
        Me.Label20.TabIndex = 336
        Me.Label20.Text = "ת.פרעון:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtPdate
        '
        Me.txtPdate.CustomFormat = "dd/MM/yyyy"
        Me.txtPdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPdate.Location = New System.Drawing.Point(761, 73)
        Me.txtPdate.Name = "txtPdate"
        Me.txtPdate.RightToLeftLayout = True
        Me.txtPdate.Size = New System.Drawing.Size(104, 20)
        Me.txtPdate.TabIndex = 337
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(621, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 20)
        Me.Label21.TabIndex = 338
        Me.Label21.Text = "סכום:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtSchum
        '
        Me.txtSchum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSchum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSchum.Location = New System.Drawing.Point(621, 73)
        Me.txtSchum.Name = "txtSchum"
        Me.txtSchum.Size = New System.Drawing.Size(134, 20)
        Me.txtSchum.TabIndex = 339
        '
        'pnlChecks
        '
        Me.pnlChecks.Controls.Add(Me.Label16)
        Me.pnlChecks.Controls.Add(Me.txtCheckNum)
        Me.pnlChecks.Controls.Add(Me.Label17)
        Me.pnlChecks.Controls.Add(Me.txtBankNum)
        Me.pnlChecks.Controls.Add(Me.Label18)
        Me.pnlChecks.Controls.Add(Me.txtSnifNum)
        Me.pnlChecks.Controls.Add(Me.Label19)
        Me.pnlChecks.Controls.Add(Me.txtCheshbonNum)
        Me.pnlChecks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpHotzaaNew.SetColumnSpan(Me.pnlChecks, 4)
        Me.pnlChecks.Location = New System.Drawing.Point(3, 53)
        Me.pnlChecks.Name = "pnlChecks"
        Me.tlpHotzaaNew.SetRowSpan(Me.pnlChecks, 2)
        Me.pnlChecks.Size = New System.Drawing.Size(612, 44)
        Me.pnlChecks.TabIndex = 340
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(510, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 16)
        Me.Label16.TabIndex = 341
        Me.Label16.Text = "צ'ק:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCheckNum
        '
        Me.txtCheckNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheckNum.Location = New System.Drawing.Point(510, 20)
        Me.txtCheckNum.MaxLength = 9
        Me.txtCheckNum.Name = "txtCheckNum"
        Me.txtCheckNum.Size = New System.Drawing.Size(90, 20)
        Me.txtCheckNum.TabIndex = 342
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(430, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 16)
        Me.Label17.TabIndex = 343
        Me.Label17.Text = "בנק:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBankNum
        '
        Me.txtBankNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBankNum.Location = New System.Drawing.Point(430, 20)
        Me.txtBankNum.MaxLength = 9
        Me.txtBankNum.Name = "txtBankNum"
        Me.txtBankNum.Size = New System.Drawing.Size(60, 20)
        Me.txtBankNum.TabIndex = 344
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(350, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 16)
        Me.Label18.TabIndex = 345
        Me.Label18.Text = "סניף:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSnifNum
        '
        Me.txtSnifNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSnifNum.Location = New System.Drawing.Point(350, 20)
        Me.txtSnifNum.MaxLength = 9
        Me.txtSnifNum.Name = "txtSnifNum"
        Me.txtSnifNum.Size = New System.Drawing.Size(60, 20)
        Me.txtSnifNum.TabIndex = 346
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(220, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 16)
        Me.Label19.TabIndex = 347
        Me.Label19.Text = "חשבון:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCheshbonNum
        '
        Me.txtCheshbonNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheshbonNum.Location = New System.Drawing.Point(220, 20)
        Me.txtCheshbonNum.MaxLength = 9
        Me.txtCheshbonNum.Name = "txtCheshbonNum"
        Me.txtCheshbonNum.Size = New System.Drawing.Size(110, 20)
        Me.txtCheshbonNum.TabIndex = 348
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrintHotzaotList)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDelete)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUpdate)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(5, 498)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(357, 64)
        Me.FlowLayoutPanel1.TabIndex = 349
        '
        'tlpHotzaot
        '
        Me.tlpHotzaot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpHotzaot.ColumnCount = 1
        Me.tlpHotzaot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpHotzaot.Controls.Add(Me.dtgHotzaot, 0, 0)
        Me.tlpHotzaot.Location = New System.Drawing.Point(12, 190)
        Me.tlpHotzaot.Name = "tlpHotzaot"
        Me.tlpHotzaot.RowCount = 1
        Me.tlpHotzaot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpHotzaot.Size = New System.Drawing.Size(868, 300)
        Me.tlpHotzaot.TabIndex = 350
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.81482!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.18518!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCount, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSearch, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSearch, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSachSchum, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(365, 498)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(275, 64)
        Me.TableLayoutPanel1.TabIndex = 351
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.30303!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.69697!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFrom, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTo, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(639, 498)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(251, 64)
        Me.TableLayoutPanel2.TabIndex = 352
        '
        'tlpHotzaaNew
        '
        Me.tlpHotzaaNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpHotzaaNew.ColumnCount = 6
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpHotzaaNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tlpHotzaaNew.Controls.Add(Me.Label11, 0, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.txtHdate, 0, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label13, 1, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.cmbSugHotzaa, 1, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label14, 2, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.txtPerut, 2, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label5, 3, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.txtSapak, 3, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label6, 4, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.txtKabala, 4, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label15, 5, 0)
        Me.tlpHotzaaNew.Controls.Add(Me.cmbOfenTashlum, 5, 1)
        Me.tlpHotzaaNew.Controls.Add(Me.Label20, 0, 2)
        Me.tlpHotzaaNew.Controls.Add(Me.txtPdate, 0, 3)
        Me.tlpHotzaaNew.Controls.Add(Me.Label21, 1, 2)
        Me.tlpHotzaaNew.Controls.Add(Me.txtSchum, 1, 3)
        Me.tlpHotzaaNew.Controls.Add(Me.pnlChecks, 2, 2)
        Me.tlpHotzaaNew.Location = New System.Drawing.Point(12, 80)
        Me.tlpHotzaaNew.Name = "tlpHotzaaNew"
        Me.tlpHotzaaNew.RowCount = 4
        Me.tlpHotzaaNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpHotzaaNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpHotzaaNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpHotzaaNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpHotzaaNew.Size = New System.Drawing.Size(868, 100)
        Me.tlpHotzaaNew.TabIndex = 353
        '
        'frmHotzaot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.tlpHotzaaNew)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.tlpHotzaot)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHotzaot"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הוצאות"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgHotzaot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChecks.ResumeLayout(False)
        Me.pnlChecks.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tlpHotzaot.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tlpHotzaaNew.ResumeLayout(False)
        Me.tlpHotzaaNew.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents dtgHotzaot As System.Windows.Forms.DataGridView
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnPrintHotzaotList As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSachSchum As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtHdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbSugHotzaa As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPerut As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSapak As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKabala As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbOfenTashlum As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtSchum As System.Windows.Forms.TextBox
    Friend WithEvents pnlChecks As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtCheckNum As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtBankNum As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSnifNum As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtCheshbonNum As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tlpHotzaot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpHotzaaNew As System.Windows.Forms.TableLayoutPanel
End Class
