<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHafkadot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHafkadot))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTo = New System.Windows.Forms.DateTimePicker()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.tlpBankSikum = New System.Windows.Forms.TableLayoutPanel()
        Me.dtgBankSikum = New System.Windows.Forms.DataGridView()
        Me.pnlCheshbonBankDetails = New System.Windows.Forms.Panel()
        Me.txtCheshbonNum = New System.Windows.Forms.TextBox()
        Me.txtSnifNum = New System.Windows.Forms.TextBox()
        Me.txtBankNum = New System.Windows.Forms.TextBox()
        Me.btnCheshbonBankDetailsUpdate = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSachHakol = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblSachMezuman = New System.Windows.Forms.Label()
        Me.lblKamutChecks = New System.Windows.Forms.Label()
        Me.lblSachChecks = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpBankSikum.SuspendLayout()
        CType(Me.dtgBankSikum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheshbonBankDetails.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(22, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 343
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(842, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 342
        Me.PictureBox1.TabStop = False
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(520, 26)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(307, 23)
        Me.lblPeula.TabIndex = 341
        Me.lblPeula.Text = "הפקדות"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(20, 497)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(182, 70)
        Me.FlowLayoutPanel1.TabIndex = 385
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
        Me.btnPrint.Location = New System.Drawing.Point(126, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(53, 72)
        Me.btnPrint.TabIndex = 341
        Me.btnPrint.UseVisualStyleBackColor = False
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
        Me.btnVideo.Image = CType(resources.GetObject("btnVideo.Image"), System.Drawing.Image)
        Me.btnVideo.Location = New System.Drawing.Point(67, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 337
        Me.btnVideo.UseVisualStyleBackColor = False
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
        Me.btnBitul.Location = New System.Drawing.Point(8, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 336
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.53782!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.46218!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFrom, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTo, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnShow, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(578, 497)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(296, 67)
        Me.TableLayoutPanel1.TabIndex = 386
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCyan
        Me.Label1.Location = New System.Drawing.Point(216, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 33)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "מתאריך:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtFrom
        '
        Me.txtFrom.CustomFormat = "dd/MM/yyyy"
        Me.txtFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFrom.Location = New System.Drawing.Point(216, 36)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.RightToLeftLayout = True
        Me.txtFrom.Size = New System.Drawing.Size(77, 20)
        Me.txtFrom.TabIndex = 343
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightCyan
        Me.Label2.Location = New System.Drawing.Point(113, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 33)
        Me.Label2.TabIndex = 345
        Me.Label2.Text = "עד תאריך:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtTo
        '
        Me.txtTo.CustomFormat = "dd/MM/yyyy"
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtTo.Location = New System.Drawing.Point(113, 36)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.RightToLeftLayout = True
        Me.txtTo.Size = New System.Drawing.Size(97, 20)
        Me.txtTo.TabIndex = 342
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
        Me.TableLayoutPanel1.SetRowSpan(Me.btnShow, 2)
        Me.btnShow.Size = New System.Drawing.Size(104, 61)
        Me.btnShow.TabIndex = 346
        Me.btnShow.UseVisualStyleBackColor = False
        '
        'tlpBankSikum
        '
        Me.tlpBankSikum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpBankSikum.ColumnCount = 1
        Me.tlpBankSikum.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBankSikum.Controls.Add(Me.dtgBankSikum, 0, 0)
        Me.tlpBankSikum.Location = New System.Drawing.Point(3, 72)
        Me.tlpBankSikum.Name = "tlpBankSikum"
        Me.tlpBankSikum.RowCount = 1
        Me.tlpBankSikum.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBankSikum.Size = New System.Drawing.Size(887, 422)
        Me.tlpBankSikum.TabIndex = 389
        '
        'dtgBankSikum
        '
        Me.dtgBankSikum.AllowUserToAddRows = False
        Me.dtgBankSikum.AllowUserToDeleteRows = False
        Me.dtgBankSikum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgBankSikum.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dtgBankSikum.BackgroundColor = System.Drawing.Color.White
        Me.dtgBankSikum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgBankSikum.Location = New System.Drawing.Point(3, 3)
        Me.dtgBankSikum.Name = "dtgBankSikum"
        Me.dtgBankSikum.Size = New System.Drawing.Size(881, 416)
        Me.dtgBankSikum.TabIndex = 347
        '
        'pnlCheshbonBankDetails
        '
        Me.pnlCheshbonBankDetails.BackColor = System.Drawing.Color.Transparent
        Me.pnlCheshbonBankDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtCheshbonNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtSnifNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtBankNum)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.btnCheshbonBankDetailsUpdate)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label4)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label3)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label12)
        Me.pnlCheshbonBankDetails.Location = New System.Drawing.Point(145, 11)
        Me.pnlCheshbonBankDetails.Name = "pnlCheshbonBankDetails"
        Me.pnlCheshbonBankDetails.Size = New System.Drawing.Size(359, 49)
        Me.pnlCheshbonBankDetails.TabIndex = 390
        '
        'txtCheshbonNum
        '
        Me.txtCheshbonNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCheshbonNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheshbonNum.Location = New System.Drawing.Point(111, 20)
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
        Me.txtSnifNum.Location = New System.Drawing.Point(218, 20)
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
        Me.txtBankNum.Location = New System.Drawing.Point(302, 20)
        Me.txtBankNum.MaxLength = 9
        Me.txtBankNum.Name = "txtBankNum"
        Me.txtBankNum.Size = New System.Drawing.Size(27, 20)
        Me.txtBankNum.TabIndex = 341
        Me.txtBankNum.Text = "12"
        '
        'btnCheshbonBankDetailsUpdate
        '
        Me.btnCheshbonBankDetailsUpdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCheshbonBankDetailsUpdate.Location = New System.Drawing.Point(1, 3)
        Me.btnCheshbonBankDetailsUpdate.Name = "btnCheshbonBankDetailsUpdate"
        Me.btnCheshbonBankDetailsUpdate.Size = New System.Drawing.Size(104, 40)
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
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(134, 3)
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
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(218, 3)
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
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(290, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 14)
        Me.Label12.TabIndex = 336
        Me.Label12.Text = "מס' בנק:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.47541!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.52459!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSachHakol, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSachMezuman, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKamutChecks, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSachChecks, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(258, 510)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(246, 54)
        Me.TableLayoutPanel2.TabIndex = 391
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(181, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 17)
        Me.Label6.TabIndex = 393
        Me.Label6.Text = "מזומן:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(181, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 17)
        Me.Label5.TabIndex = 392
        Me.Label5.Text = "המחאות:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSachHakol
        '
        Me.lblSachHakol.AutoSize = True
        Me.lblSachHakol.BackColor = System.Drawing.Color.Transparent
        Me.lblSachHakol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachHakol.ForeColor = System.Drawing.Color.Yellow
        Me.lblSachHakol.Location = New System.Drawing.Point(3, 34)
        Me.lblSachHakol.Name = "lblSachHakol"
        Me.lblSachHakol.Size = New System.Drawing.Size(129, 20)
        Me.lblSachHakol.TabIndex = 397
        Me.lblSachHakol.Text = "0.00"
        Me.lblSachHakol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(181, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 20)
        Me.Label7.TabIndex = 393
        Me.Label7.Text = "סך הכל:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSachMezuman
        '
        Me.lblSachMezuman.AutoSize = True
        Me.lblSachMezuman.BackColor = System.Drawing.Color.Transparent
        Me.lblSachMezuman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachMezuman.ForeColor = System.Drawing.Color.White
        Me.lblSachMezuman.Location = New System.Drawing.Point(3, 17)
        Me.lblSachMezuman.Name = "lblSachMezuman"
        Me.lblSachMezuman.Size = New System.Drawing.Size(129, 17)
        Me.lblSachMezuman.TabIndex = 396
        Me.lblSachMezuman.Text = "0.00"
        Me.lblSachMezuman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKamutChecks
        '
        Me.lblKamutChecks.AutoSize = True
        Me.lblKamutChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblKamutChecks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKamutChecks.ForeColor = System.Drawing.Color.White
        Me.lblKamutChecks.Location = New System.Drawing.Point(138, 0)
        Me.lblKamutChecks.Name = "lblKamutChecks"
        Me.lblKamutChecks.Size = New System.Drawing.Size(37, 17)
        Me.lblKamutChecks.TabIndex = 394
        Me.lblKamutChecks.Text = "0"
        Me.lblKamutChecks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSachChecks
        '
        Me.lblSachChecks.AutoSize = True
        Me.lblSachChecks.BackColor = System.Drawing.Color.Transparent
        Me.lblSachChecks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachChecks.ForeColor = System.Drawing.Color.White
        Me.lblSachChecks.Location = New System.Drawing.Point(3, 0)
        Me.lblSachChecks.Name = "lblSachChecks"
        Me.lblSachChecks.Size = New System.Drawing.Size(129, 17)
        Me.lblSachChecks.TabIndex = 395
        Me.lblSachChecks.Text = "0.00"
        Me.lblSachChecks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHafkadot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.pnlCheshbonBankDetails)
        Me.Controls.Add(Me.tlpBankSikum)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHafkadot"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הפקדות"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpBankSikum.ResumeLayout(False)
        CType(Me.dtgBankSikum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheshbonBankDetails.ResumeLayout(False)
        Me.pnlCheshbonBankDetails.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents tlpBankSikum As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dtgBankSikum As System.Windows.Forms.DataGridView
    Friend WithEvents pnlCheshbonBankDetails As System.Windows.Forms.Panel
    Friend WithEvents txtCheshbonNum As System.Windows.Forms.TextBox
    Friend WithEvents txtSnifNum As System.Windows.Forms.TextBox
    Friend WithEvents txtBankNum As System.Windows.Forms.TextBox
    Friend WithEvents btnCheshbonBankDetailsUpdate As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblSachHakol As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSachMezuman As System.Windows.Forms.Label
    Friend WithEvents lblKamutChecks As System.Windows.Forms.Label
    Friend WithEvents lblSachChecks As System.Windows.Forms.Label
End Class
