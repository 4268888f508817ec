<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBank))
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtItratPticha = New System.Windows.Forms.TextBox()
        Me.txtPtichaDate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpBankSikum.SuspendLayout()
        CType(Me.dtgBankSikum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheshbonBankDetails.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.bank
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
        Me.PictureBox1.Image = My.Resources.Resources.bank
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
        Me.lblPeula.Location = New System.Drawing.Point(510, 26)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(325, 23)
        Me.lblPeula.TabIndex = 341
        Me.lblPeula.Text = "דו""ח בנק"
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
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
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
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label4)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label3)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label12)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtItratPticha)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.txtPtichaDate)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label5)
        Me.pnlCheshbonBankDetails.Controls.Add(Me.Label6)
        Me.pnlCheshbonBankDetails.Location = New System.Drawing.Point(60, 11)
        Me.pnlCheshbonBankDetails.Name = "pnlCheshbonBankDetails"
        Me.pnlCheshbonBankDetails.Size = New System.Drawing.Size(440, 49)
        Me.pnlCheshbonBankDetails.TabIndex = 390
        '
        'txtCheshbonNum
        '
        Me.txtCheshbonNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCheshbonNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheshbonNum.Location = New System.Drawing.Point(192, 20)
        Me.txtCheshbonNum.MaxLength = 9
        Me.txtCheshbonNum.Name = "txtCheshbonNum"
        Me.txtCheshbonNum.ReadOnly = True
        Me.txtCheshbonNum.Size = New System.Drawing.Size(86, 20)
        Me.txtCheshbonNum.TabIndex = 343
        '
        'txtSnifNum
        '
        Me.txtSnifNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSnifNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSnifNum.Location = New System.Drawing.Point(299, 20)
        Me.txtSnifNum.MaxLength = 9
        Me.txtSnifNum.Name = "txtSnifNum"
        Me.txtSnifNum.ReadOnly = True
        Me.txtSnifNum.Size = New System.Drawing.Size(54, 20)
        Me.txtSnifNum.TabIndex = 342
        '
        'txtBankNum
        '
        Me.txtBankNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtBankNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBankNum.Location = New System.Drawing.Point(383, 20)
        Me.txtBankNum.MaxLength = 9
        Me.txtBankNum.Name = "txtBankNum"
        Me.txtBankNum.ReadOnly = True
        Me.txtBankNum.Size = New System.Drawing.Size(27, 20)
        Me.txtBankNum.TabIndex = 341
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(215, 3)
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
        Me.Label3.Location = New System.Drawing.Point(299, 3)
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
        Me.Label12.Location = New System.Drawing.Point(371, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 14)
        Me.Label12.TabIndex = 336
        Me.Label12.Text = "מס' בנק:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtItratPticha
        '
        Me.txtItratPticha.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtItratPticha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtItratPticha.Location = New System.Drawing.Point(96, 20)
        Me.txtItratPticha.Name = "txtItratPticha"
        Me.txtItratPticha.ReadOnly = True
        Me.txtItratPticha.Size = New System.Drawing.Size(76, 20)
        Me.txtItratPticha.TabIndex = 344
        '
        'txtPtichaDate
        '
        Me.txtPtichaDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPtichaDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPtichaDate.Location = New System.Drawing.Point(8, 20)
        Me.txtPtichaDate.Name = "txtPtichaDate"
        Me.txtPtichaDate.ReadOnly = True
        Me.txtPtichaDate.Size = New System.Drawing.Size(76, 20)
        Me.txtPtichaDate.TabIndex = 345
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(99, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 14)
        Me.Label5.TabIndex = 339
        Me.Label5.Text = "יתרת פתיחה:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(4, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 14)
        Me.Label6.TabIndex = 340
        Me.Label6.Text = "תאריך פתיחה:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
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
        Me.Name = "frmBank"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "דו""ח בנק"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpBankSikum.ResumeLayout(False)
        CType(Me.dtgBankSikum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheshbonBankDetails.ResumeLayout(False)
        Me.pnlCheshbonBankDetails.PerformLayout()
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtItratPticha As System.Windows.Forms.TextBox
    Friend WithEvents txtPtichaDate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
