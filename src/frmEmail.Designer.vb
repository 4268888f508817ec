<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmail))
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSenderEmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSismaEmail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.dtgEmailDayarim = New System.Windows.Forms.DataGridView()
        Me.btnNimaanAdd = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.btnGibuyNov = New System.Windows.Forms.Button()
        Me.btnNovContact = New System.Windows.Forms.Button()
        Me.btnHamlatza = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlpEmailSend = New System.Windows.Forms.TableLayoutPanel()
        Me.txtAttach = New System.Windows.Forms.TextBox()
        Me.btnFileLoad = New System.Windows.Forms.Button()
        Me.chkRememberMe = New System.Windows.Forms.CheckBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tlpShonot = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpEmailDayarim = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.dtgEmailDayarim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tlpEmailSend.SuspendLayout()
        Me.tlpShonot.SuspendLayout()
        Me.tlpEmailDayarim.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(118, 26)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(666, 18)
        Me.lblPeula.TabIndex = 271
        Me.lblPeula.Text = "שליחת אי-מייל"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btnBitul.TabIndex = 279
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSend.BackColor = System.Drawing.Color.Transparent
        Me.btnSend.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSend.FlatAppearance.BorderSize = 0
        Me.btnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSend.ForeColor = System.Drawing.Color.Lavender
        Me.btnSend.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSend.Location = New System.Drawing.Point(126, 3)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(53, 72)
        Me.btnSend.TabIndex = 280
        Me.btnSend.Text = "שלח"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(397, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 26)
        Me.Label27.TabIndex = 296
        Me.Label27.Text = "דוא""ל של השולח:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(213, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(178, 26)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "@gmail.com"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenderEmail
        '
        Me.txtSenderEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSenderEmail.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtSenderEmail.Location = New System.Drawing.Point(3, 3)
        Me.txtSenderEmail.Name = "txtSenderEmail"
        Me.txtSenderEmail.Size = New System.Drawing.Size(204, 20)
        Me.txtSenderEmail.TabIndex = 298
        Me.txtSenderEmail.Text = "username"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(397, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 26)
        Me.Label3.TabIndex = 299
        Me.Label3.Text = "סיסמת דוא""ל:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSismaEmail
        '
        Me.txtSismaEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSismaEmail.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtSismaEmail.Location = New System.Drawing.Point(213, 29)
        Me.txtSismaEmail.Name = "txtSismaEmail"
        Me.txtSismaEmail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSismaEmail.Size = New System.Drawing.Size(178, 20)
        Me.txtSismaEmail.TabIndex = 300
        Me.txtSismaEmail.Text = "1234"
        Me.txtSismaEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(397, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 31)
        Me.Label4.TabIndex = 301
        Me.Label4.Text = "שלח אל:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTo
        '
        Me.tlpEmailSend.SetColumnSpan(Me.txtTo, 2)
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtTo.Location = New System.Drawing.Point(3, 55)
        Me.txtTo.Multiline = True
        Me.txtTo.Name = "txtTo"
        Me.tlpEmailSend.SetRowSpan(Me.txtTo, 2)
        Me.txtTo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTo.Size = New System.Drawing.Size(388, 56)
        Me.txtTo.TabIndex = 302
        Me.txtTo.Text = "recipient@walla.com"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(397, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 26)
        Me.Label5.TabIndex = 303
        Me.Label5.Text = "נושא:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubject
        '
        Me.tlpEmailSend.SetColumnSpan(Me.txtSubject, 2)
        Me.txtSubject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSubject.Location = New System.Drawing.Point(3, 117)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(388, 20)
        Me.txtSubject.TabIndex = 304
        '
        'dtgEmailDayarim
        '
        Me.dtgEmailDayarim.AllowUserToAddRows = False
        Me.dtgEmailDayarim.AllowUserToDeleteRows = False
        Me.dtgEmailDayarim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgEmailDayarim.BackgroundColor = System.Drawing.Color.White
        Me.dtgEmailDayarim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgEmailDayarim.Location = New System.Drawing.Point(3, 3)
        Me.dtgEmailDayarim.Name = "dtgEmailDayarim"
        Me.dtgEmailDayarim.Size = New System.Drawing.Size(353, 411)
        Me.dtgEmailDayarim.TabIndex = 307
        '
        'btnNimaanAdd
        '
        Me.btnNimaanAdd.Location = New System.Drawing.Point(397, 86)
        Me.btnNimaanAdd.Name = "btnNimaanAdd"
        Me.btnNimaanAdd.Size = New System.Drawing.Size(115, 24)
        Me.btnNimaanAdd.TabIndex = 308
        Me.btnNimaanAdd.Text = "הוסף ==>"
        Me.btnNimaanAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNimaanAdd.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(840, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 309
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(22, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 310
        Me.PictureBox2.TabStop = False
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
        Me.btnVideo.TabIndex = 333
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'btnGibuyNov
        '
        Me.btnGibuyNov.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGibuyNov.Location = New System.Drawing.Point(3, 19)
        Me.btnGibuyNov.Name = "btnGibuyNov"
        Me.btnGibuyNov.Size = New System.Drawing.Size(87, 3)
        Me.btnGibuyNov.TabIndex = 311
        Me.btnGibuyNov.Text = "שלח את קובץ הנתונים לנ.ו.ב."
        Me.btnGibuyNov.UseVisualStyleBackColor = True
        '
        'btnNovContact
        '
        Me.btnNovContact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNovContact.Location = New System.Drawing.Point(3, 11)
        Me.btnNovContact.Name = "btnNovContact"
        Me.btnNovContact.Size = New System.Drawing.Size(87, 2)
        Me.btnNovContact.TabIndex = 310
        Me.btnNovContact.Text = "צור קשר עם נ.ו.ב - התוכנה לניהול ועד הבית"
        Me.btnNovContact.UseVisualStyleBackColor = True
        '
        'btnHamlatza
        '
        Me.btnHamlatza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHamlatza.Location = New System.Drawing.Point(3, 3)
        Me.btnHamlatza.Name = "btnHamlatza"
        Me.btnHamlatza.Size = New System.Drawing.Size(87, 2)
        Me.btnHamlatza.TabIndex = 309
        Me.btnHamlatza.Text = "שליחת המלצה על התוכנה - חבר מביא חבר"
        Me.btnHamlatza.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSend)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(22, 498)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(182, 67)
        Me.FlowLayoutPanel1.TabIndex = 335
        '
        'tlpEmailSend
        '
        Me.tlpEmailSend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tlpEmailSend.BackColor = System.Drawing.Color.White
        Me.tlpEmailSend.ColumnCount = 3
        Me.tlpEmailSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.61662!))
        Me.tlpEmailSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.38338!))
        Me.tlpEmailSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 209.0!))
        Me.tlpEmailSend.Controls.Add(Me.txtAttach, 2, 6)
        Me.tlpEmailSend.Controls.Add(Me.btnFileLoad, 0, 6)
        Me.tlpEmailSend.Controls.Add(Me.chkRememberMe, 2, 1)
        Me.tlpEmailSend.Controls.Add(Me.Label27, 0, 0)
        Me.tlpEmailSend.Controls.Add(Me.Label2, 1, 0)
        Me.tlpEmailSend.Controls.Add(Me.txtSenderEmail, 2, 0)
        Me.tlpEmailSend.Controls.Add(Me.Label3, 0, 1)
        Me.tlpEmailSend.Controls.Add(Me.txtSismaEmail, 1, 1)
        Me.tlpEmailSend.Controls.Add(Me.btnNimaanAdd, 0, 3)
        Me.tlpEmailSend.Controls.Add(Me.txtMessage, 1, 5)
        Me.tlpEmailSend.Controls.Add(Me.Label4, 0, 2)
        Me.tlpEmailSend.Controls.Add(Me.Label6, 0, 5)
        Me.tlpEmailSend.Controls.Add(Me.txtTo, 1, 2)
        Me.tlpEmailSend.Controls.Add(Me.txtSubject, 1, 4)
        Me.tlpEmailSend.Controls.Add(Me.Label5, 0, 4)
        Me.tlpEmailSend.Location = New System.Drawing.Point(3, 75)
        Me.tlpEmailSend.Name = "tlpEmailSend"
        Me.tlpEmailSend.RowCount = 6
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tlpEmailSend.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEmailSend.Size = New System.Drawing.Size(515, 420)
        Me.tlpEmailSend.TabIndex = 336
        '
        'txtAttach
        '
        Me.txtAttach.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAttach.Enabled = False
        Me.txtAttach.Location = New System.Drawing.Point(3, 392)
        Me.txtAttach.Name = "txtAttach"
        Me.txtAttach.Size = New System.Drawing.Size(204, 20)
        Me.txtAttach.TabIndex = 351
        '
        'btnFileLoad
        '
        Me.tlpEmailSend.SetColumnSpan(Me.btnFileLoad, 2)
        Me.btnFileLoad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFileLoad.Location = New System.Drawing.Point(213, 392)
        Me.btnFileLoad.Name = "btnFileLoad"
        Me.btnFileLoad.Size = New System.Drawing.Size(299, 25)
        Me.btnFileLoad.TabIndex = 349
        Me.btnFileLoad.Text = "לחץ כאן אם ברצונך לצרף קובץ להודעה..."
        Me.btnFileLoad.UseVisualStyleBackColor = True
        '
        'chkRememberMe
        '
        Me.chkRememberMe.AutoSize = True
        Me.chkRememberMe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkRememberMe.Location = New System.Drawing.Point(3, 29)
        Me.chkRememberMe.Name = "chkRememberMe"
        Me.chkRememberMe.Size = New System.Drawing.Size(204, 20)
        Me.chkRememberMe.TabIndex = 339
        Me.chkRememberMe.Text = "זכור אותי במחשב זה בלבד"
        Me.chkRememberMe.UseVisualStyleBackColor = True
        '
        'txtMessage
        '
        Me.tlpEmailSend.SetColumnSpan(Me.txtMessage, 2)
        Me.txtMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessage.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMessage.Location = New System.Drawing.Point(3, 143)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(388, 243)
        Me.txtMessage.TabIndex = 306
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(397, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 249)
        Me.Label6.TabIndex = 305
        Me.Label6.Text = "תוכן הודעה:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tlpShonot
        '
        Me.tlpShonot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpShonot.ColumnCount = 1
        Me.tlpShonot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpShonot.Controls.Add(Me.btnGibuyNov, 0, 2)
        Me.tlpShonot.Controls.Add(Me.btnHamlatza, 0, 0)
        Me.tlpShonot.Controls.Add(Me.btnNovContact, 0, 1)
        Me.tlpShonot.Location = New System.Drawing.Point(524, 75)
        Me.tlpShonot.Name = "tlpShonot"
        Me.tlpShonot.RowCount = 3
        Me.tlpShonot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpShonot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpShonot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpShonot.Size = New System.Drawing.Size(359, 150)
        Me.tlpShonot.TabIndex = 337
        '
        'tlpEmailDayarim
        '
        Me.tlpEmailDayarim.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpEmailDayarim.ColumnCount = 1
        Me.tlpEmailDayarim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpEmailDayarim.Controls.Add(Me.dtgEmailDayarim, 0, 0)
        Me.tlpEmailDayarim.Location = New System.Drawing.Point(524, 75)
        Me.tlpEmailDayarim.Name = "tlpEmailDayarim"
        Me.tlpEmailDayarim.RowCount = 1
        Me.tlpEmailDayarim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpEmailDayarim.Size = New System.Drawing.Size(359, 417)
        Me.tlpEmailDayarim.TabIndex = 338
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.tlpEmailDayarim)
        Me.Controls.Add(Me.tlpShonot)
        Me.Controls.Add(Me.tlpEmailSend)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "שליחת אי-מייל"
        CType(Me.dtgEmailDayarim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tlpEmailSend.ResumeLayout(False)
        Me.tlpEmailSend.PerformLayout()
        Me.tlpShonot.ResumeLayout(False)
        Me.tlpEmailDayarim.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSenderEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSismaEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents dtgEmailDayarim As System.Windows.Forms.DataGridView
    Friend WithEvents btnNimaanAdd As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnNovContact As System.Windows.Forms.Button
    Friend WithEvents btnHamlatza As System.Windows.Forms.Button
    Friend WithEvents btnGibuyNov As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tlpEmailSend As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpShonot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpEmailDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkRememberMe As System.Windows.Forms.CheckBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAttach As System.Windows.Forms.TextBox
    Friend WithEvents btnFileLoad As System.Windows.Forms.Button
End Class
