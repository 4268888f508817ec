<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNov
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNov))
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnShidrug = New System.Windows.Forms.Button()
        Me.btnHafaala = New System.Windows.Forms.Button()
        Me.pnlHafaala = New System.Windows.Forms.Panel()
        Me.lblRegEndDate = New System.Windows.Forms.Label()
        Me.lblRegStartDate = New System.Windows.Forms.Label()
        Me.lblModoulType = New System.Windows.Forms.Label()
        Me.btnIshurHafaala = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnReshset = New System.Windows.Forms.Button()
        Me.pnlReshset = New System.Windows.Forms.Panel()
        Me.btnReshetUpdate = New System.Windows.Forms.Button()
        Me.chkReshset = New System.Windows.Forms.CheckBox()
        Me.btnHdSnNew = New System.Windows.Forms.Button()
        Me.pnlHdSnNew = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblHdSnNew = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblHdSnAmi = New System.Windows.Forms.Label()
        Me.btnHdSnHafel = New System.Windows.Forms.Button()
        Me.lblHdSnOld = New System.Windows.Forms.Label()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.pnlShidrug = New System.Windows.Forms.Panel()
        Me.lstShidrug = New System.Windows.Forms.ListBox()
        Me.btnHosafatNechesNumbers = New System.Windows.Forms.Button()
        Me.pnlKamutNechasim = New System.Windows.Forms.Panel()
        Me.txtKamutNechasimReqest = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblKamutNechasimAmi = New System.Windows.Forms.Label()
        Me.btnKamutNechasimHafel = New System.Windows.Forms.Button()
        Me.lblKamutNechasimNow = New System.Windows.Forms.Label()
        Me.btnSoftwareUpdate = New System.Windows.Forms.Button()
        Me.pnlHafaalaNew = New System.Windows.Forms.Panel()
        Me.rdb999 = New System.Windows.Forms.RadioButton()
        Me.btnIshurHafaalaNew = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdb365 = New System.Windows.Forms.RadioButton()
        Me.txtHafaala = New System.Windows.Forms.TextBox()
        Me.rdb14 = New System.Windows.Forms.RadioButton()
        Me.btnKodChadash = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHafaala.SuspendLayout()
        Me.pnlReshset.SuspendLayout()
        Me.pnlHdSnNew.SuspendLayout()
        Me.pnlShidrug.SuspendLayout()
        Me.pnlKamutNechasim.SuspendLayout()
        Me.pnlHafaalaNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(66, 26)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(759, 18)
        Me.lblPeula.TabIndex = 271
        Me.lblPeula.Text = "נ . ו . ב  - ניהול ועד בית"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.VBait
        Me.PictureBox1.Location = New System.Drawing.Point(840, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 272
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.VBait
        Me.PictureBox2.Location = New System.Drawing.Point(20, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 273
        Me.PictureBox2.TabStop = False
        '
        'btnShidrug
        '
        Me.btnShidrug.Location = New System.Drawing.Point(336, 509)
        Me.btnShidrug.Name = "btnShidrug"
        Me.btnShidrug.Size = New System.Drawing.Size(213, 54)
        Me.btnShidrug.TabIndex = 274
        Me.btnShidrug.Text = "שדרג מסד נתונים ישן לחדש"
        Me.btnShidrug.UseVisualStyleBackColor = True
        '
        'btnHafaala
        '
        Me.btnHafaala.Location = New System.Drawing.Point(659, 165)
        Me.btnHafaala.Name = "btnHafaala"
        Me.btnHafaala.Size = New System.Drawing.Size(213, 54)
        Me.btnHafaala.TabIndex = 275
        Me.btnHafaala.Text = "לחץ כאן לביצוע הפעלה טלפונית"
        Me.btnHafaala.UseVisualStyleBackColor = True
        '
        'pnlHafaala
        '
        Me.pnlHafaala.BackColor = System.Drawing.Color.White
        Me.pnlHafaala.Controls.Add(Me.lblRegEndDate)
        Me.pnlHafaala.Controls.Add(Me.lblRegStartDate)
        Me.pnlHafaala.Controls.Add(Me.lblModoulType)
        Me.pnlHafaala.Controls.Add(Me.btnIshurHafaala)
        Me.pnlHafaala.Controls.Add(Me.Label2)
        Me.pnlHafaala.Controls.Add(Me.Label1)
        Me.pnlHafaala.Controls.Add(Me.Label12)
        Me.pnlHafaala.Location = New System.Drawing.Point(443, 76)
        Me.pnlHafaala.Name = "pnlHafaala"
        Me.pnlHafaala.Size = New System.Drawing.Size(103, 18)
        Me.pnlHafaala.TabIndex = 276
        '
        'lblRegEndDate
        '
        Me.lblRegEndDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRegEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblRegEndDate.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblRegEndDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRegEndDate.Location = New System.Drawing.Point(-41, 89)
        Me.lblRegEndDate.Name = "lblRegEndDate"
        Me.lblRegEndDate.Size = New System.Drawing.Size(229, 14)
        Me.lblRegEndDate.TabIndex = 334
        Me.lblRegEndDate.Text = "00/00/0000"
        Me.lblRegEndDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegStartDate
        '
        Me.lblRegStartDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRegStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblRegStartDate.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblRegStartDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblRegStartDate.Location = New System.Drawing.Point(-41, 58)
        Me.lblRegStartDate.Name = "lblRegStartDate"
        Me.lblRegStartDate.Size = New System.Drawing.Size(229, 14)
        Me.lblRegStartDate.TabIndex = 333
        Me.lblRegStartDate.Text = "00/00/0000"
        Me.lblRegStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblModoulType
        '
        Me.lblModoulType.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblModoulType.BackColor = System.Drawing.Color.Transparent
        Me.lblModoulType.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblModoulType.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblModoulType.Location = New System.Drawing.Point(-41, 27)
        Me.lblModoulType.Name = "lblModoulType"
        Me.lblModoulType.Size = New System.Drawing.Size(229, 14)
        Me.lblModoulType.TabIndex = 332
        Me.lblModoulType.Text = "דמו"
        Me.lblModoulType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnIshurHafaala
        '
        Me.btnIshurHafaala.Location = New System.Drawing.Point(15, 27)
        Me.btnIshurHafaala.Name = "btnIshurHafaala"
        Me.btnIshurHafaala.Size = New System.Drawing.Size(119, 76)
        Me.btnIshurHafaala.TabIndex = 331
        Me.btnIshurHafaala.Text = "לחץ לאישור"
        Me.btnIshurHafaala.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(203, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "תאריך סיום:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(203, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 329
        Me.Label1.Text = "תאריך התחלה:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(203, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 14)
        Me.Label12.TabIndex = 328
        Me.Label12.Text = "סוג משתמש:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReshset
        '
        Me.btnReshset.Location = New System.Drawing.Point(659, 250)
        Me.btnReshset.Name = "btnReshset"
        Me.btnReshset.Size = New System.Drawing.Size(213, 54)
        Me.btnReshset.TabIndex = 279
        Me.btnReshset.Text = "אפשר / הסר הפעלת התוכנה על רשת"
        Me.btnReshset.UseVisualStyleBackColor = True
        '
        'pnlReshset
        '
        Me.pnlReshset.BackColor = System.Drawing.Color.White
        Me.pnlReshset.Controls.Add(Me.btnReshetUpdate)
        Me.pnlReshset.Controls.Add(Me.chkReshset)
        Me.pnlReshset.Location = New System.Drawing.Point(336, 76)
        Me.pnlReshset.Name = "pnlReshset"
        Me.pnlReshset.Size = New System.Drawing.Size(90, 18)
        Me.pnlReshset.TabIndex = 280
        '
        'btnReshetUpdate
        '
        Me.btnReshetUpdate.Location = New System.Drawing.Point(15, 12)
        Me.btnReshetUpdate.Name = "btnReshetUpdate"
        Me.btnReshetUpdate.Size = New System.Drawing.Size(119, 30)
        Me.btnReshetUpdate.TabIndex = 280
        Me.btnReshetUpdate.Text = "עדכן שינויים"
        Me.btnReshetUpdate.UseVisualStyleBackColor = True
        '
        'chkReshset
        '
        Me.chkReshset.AutoSize = True
        Me.chkReshset.Location = New System.Drawing.Point(290, 20)
        Me.chkReshset.Name = "chkReshset"
        Me.chkReshset.Size = New System.Drawing.Size(210, 17)
        Me.chkReshset.TabIndex = 279
        Me.chkReshset.Text = "אפשר הפעלת התוכנה לעבודה ברשת"
        Me.chkReshset.UseVisualStyleBackColor = True
        '
        'btnHdSnNew
        '
        Me.btnHdSnNew.Location = New System.Drawing.Point(659, 335)
        Me.btnHdSnNew.Name = "btnHdSnNew"
        Me.btnHdSnNew.Size = New System.Drawing.Size(213, 54)
        Me.btnHdSnNew.TabIndex = 281
        Me.btnHdSnNew.Text = "הפעל רשיון תוכנה למחשב חדש"
        Me.btnHdSnNew.UseVisualStyleBackColor = True
        '
        'pnlHdSnNew
        '
        Me.pnlHdSnNew.BackColor = System.Drawing.Color.White
        Me.pnlHdSnNew.Controls.Add(Me.Label4)
        Me.pnlHdSnNew.Controls.Add(Me.lblHdSnNew)
        Me.pnlHdSnNew.Controls.Add(Me.Label3)
        Me.pnlHdSnNew.Controls.Add(Me.lblHdSnAmi)
        Me.pnlHdSnNew.Controls.Add(Me.btnHdSnHafel)
        Me.pnlHdSnNew.Controls.Add(Me.lblHdSnOld)
        Me.pnlHdSnNew.Location = New System.Drawing.Point(28, 332)
        Me.pnlHdSnNew.Name = "pnlHdSnNew"
        Me.pnlHdSnNew.Size = New System.Drawing.Size(231, 43)
        Me.pnlHdSnNew.TabIndex = 282
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(313, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 14)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "רשיון חדש:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHdSnNew
        '
        Me.lblHdSnNew.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblHdSnNew.BackColor = System.Drawing.Color.Transparent
        Me.lblHdSnNew.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblHdSnNew.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHdSnNew.Location = New System.Drawing.Point(166, 27)
        Me.lblHdSnNew.Name = "lblHdSnNew"
        Me.lblHdSnNew.Size = New System.Drawing.Size(141, 15)
        Me.lblHdSnNew.TabIndex = 337
        Me.lblHdSnNew.Text = "AC85FFDC5"
        Me.lblHdSnNew.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(313, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 14)
        Me.Label3.TabIndex = 336
        Me.Label3.Text = "רשיון ישן:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHdSnAmi
        '
        Me.lblHdSnAmi.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblHdSnAmi.BackColor = System.Drawing.Color.Transparent
        Me.lblHdSnAmi.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblHdSnAmi.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHdSnAmi.Location = New System.Drawing.Point(-20, 16)
        Me.lblHdSnAmi.Name = "lblHdSnAmi"
        Me.lblHdSnAmi.Size = New System.Drawing.Size(141, 21)
        Me.lblHdSnAmi.TabIndex = 335
        Me.lblHdSnAmi.Text = "AC85FFDC5"
        Me.lblHdSnAmi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHdSnHafel
        '
        Me.btnHdSnHafel.Location = New System.Drawing.Point(15, 11)
        Me.btnHdSnHafel.Name = "btnHdSnHafel"
        Me.btnHdSnHafel.Size = New System.Drawing.Size(119, 30)
        Me.btnHdSnHafel.TabIndex = 334
        Me.btnHdSnHafel.Text = "הפעל רשיון"
        Me.btnHdSnHafel.UseVisualStyleBackColor = True
        '
        'lblHdSnOld
        '
        Me.lblHdSnOld.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblHdSnOld.BackColor = System.Drawing.Color.Transparent
        Me.lblHdSnOld.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblHdSnOld.ForeColor = System.Drawing.Color.Red
        Me.lblHdSnOld.Location = New System.Drawing.Point(166, 12)
        Me.lblHdSnOld.Name = "lblHdSnOld"
        Me.lblHdSnOld.Size = New System.Drawing.Size(141, 15)
        Me.lblHdSnOld.TabIndex = 333
        Me.lblHdSnOld.Text = "AC85FFDC5"
        Me.lblHdSnOld.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnBitul.Location = New System.Drawing.Point(20, 500)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 306
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'pnlShidrug
        '
        Me.pnlShidrug.BackColor = System.Drawing.Color.White
        Me.pnlShidrug.Controls.Add(Me.lstShidrug)
        Me.pnlShidrug.Location = New System.Drawing.Point(20, 71)
        Me.pnlShidrug.Name = "pnlShidrug"
        Me.pnlShidrug.Size = New System.Drawing.Size(118, 23)
        Me.pnlShidrug.TabIndex = 307
        '
        'lstShidrug
        '
        Me.lstShidrug.FormattingEnabled = True
        Me.lstShidrug.Location = New System.Drawing.Point(8, 14)
        Me.lstShidrug.Name = "lstShidrug"
        Me.lstShidrug.Size = New System.Drawing.Size(535, 290)
        Me.lstShidrug.TabIndex = 0
        '
        'btnHosafatNechesNumbers
        '
        Me.btnHosafatNechesNumbers.Location = New System.Drawing.Point(659, 420)
        Me.btnHosafatNechesNumbers.Name = "btnHosafatNechesNumbers"
        Me.btnHosafatNechesNumbers.Size = New System.Drawing.Size(213, 54)
        Me.btnHosafatNechesNumbers.TabIndex = 308
        Me.btnHosafatNechesNumbers.Text = "הגדל את כמות הנכסים לניהול"
        Me.btnHosafatNechesNumbers.UseVisualStyleBackColor = True
        '
        'pnlKamutNechasim
        '
        Me.pnlKamutNechasim.BackColor = System.Drawing.Color.White
        Me.pnlKamutNechasim.Controls.Add(Me.txtKamutNechasimReqest)
        Me.pnlKamutNechasim.Controls.Add(Me.Label5)
        Me.pnlKamutNechasim.Controls.Add(Me.Label7)
        Me.pnlKamutNechasim.Controls.Add(Me.lblKamutNechasimAmi)
        Me.pnlKamutNechasim.Controls.Add(Me.btnKamutNechasimHafel)
        Me.pnlKamutNechasim.Controls.Add(Me.lblKamutNechasimNow)
        Me.pnlKamutNechasim.Location = New System.Drawing.Point(28, 387)
        Me.pnlKamutNechasim.Name = "pnlKamutNechasim"
        Me.pnlKamutNechasim.Size = New System.Drawing.Size(590, 89)
        Me.pnlKamutNechasim.TabIndex = 309
        '
        'txtKamutNechasimReqest
        '
        Me.txtKamutNechasimReqest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtKamutNechasimReqest.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtKamutNechasimReqest.Location = New System.Drawing.Point(356, 48)
        Me.txtKamutNechasimReqest.Name = "txtKamutNechasimReqest"
        Me.txtKamutNechasimReqest.Size = New System.Drawing.Size(38, 20)
        Me.txtKamutNechasimReqest.TabIndex = 345
        Me.txtKamutNechasimReqest.Text = "0"
        Me.txtKamutNechasimReqest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(399, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 14)
        Me.Label5.TabIndex = 344
        Me.Label5.Text = "הקלד את כמות הנכסים לניהול:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(399, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 14)
        Me.Label7.TabIndex = 342
        Me.Label7.Text = "כמות נכסים לניהול כרגע:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKamutNechasimAmi
        '
        Me.lblKamutNechasimAmi.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblKamutNechasimAmi.BackColor = System.Drawing.Color.Transparent
        Me.lblKamutNechasimAmi.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblKamutNechasimAmi.ForeColor = System.Drawing.Color.Green
        Me.lblKamutNechasimAmi.Location = New System.Drawing.Point(221, 47)
        Me.lblKamutNechasimAmi.Name = "lblKamutNechasimAmi"
        Me.lblKamutNechasimAmi.Size = New System.Drawing.Size(120, 21)
        Me.lblKamutNechasimAmi.TabIndex = 341
        Me.lblKamutNechasimAmi.Text = "0"
        Me.lblKamutNechasimAmi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnKamutNechasimHafel
        '
        Me.btnKamutNechasimHafel.Location = New System.Drawing.Point(34, 18)
        Me.btnKamutNechasimHafel.Name = "btnKamutNechasimHafel"
        Me.btnKamutNechasimHafel.Size = New System.Drawing.Size(181, 49)
        Me.btnKamutNechasimHafel.TabIndex = 340
        Me.btnKamutNechasimHafel.Text = "לחץ לאישור הגדלת הנכסים"
        Me.btnKamutNechasimHafel.UseVisualStyleBackColor = True
        '
        'lblKamutNechasimNow
        '
        Me.lblKamutNechasimNow.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblKamutNechasimNow.BackColor = System.Drawing.Color.Transparent
        Me.lblKamutNechasimNow.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblKamutNechasimNow.ForeColor = System.Drawing.Color.Red
        Me.lblKamutNechasimNow.Location = New System.Drawing.Point(335, 18)
        Me.lblKamutNechasimNow.Name = "lblKamutNechasimNow"
        Me.lblKamutNechasimNow.Size = New System.Drawing.Size(58, 15)
        Me.lblKamutNechasimNow.TabIndex = 339
        Me.lblKamutNechasimNow.Text = "0"
        Me.lblKamutNechasimNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoftwareUpdate
        '
        Me.btnSoftwareUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.btnSoftwareUpdate.Enabled = False
        Me.btnSoftwareUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSoftwareUpdate.ForeColor = System.Drawing.Color.Red
        Me.btnSoftwareUpdate.Location = New System.Drawing.Point(659, 88)
        Me.btnSoftwareUpdate.Name = "btnSoftwareUpdate"
        Me.btnSoftwareUpdate.Size = New System.Drawing.Size(213, 46)
        Me.btnSoftwareUpdate.TabIndex = 310
        Me.btnSoftwareUpdate.Text = "בצע שדרוג כעת"
        Me.btnSoftwareUpdate.UseVisualStyleBackColor = False
        '
        'pnlHafaalaNew
        '
        Me.pnlHafaalaNew.BackColor = System.Drawing.Color.White
        Me.pnlHafaalaNew.Controls.Add(Me.rdb999)
        Me.pnlHafaalaNew.Controls.Add(Me.btnIshurHafaalaNew)
        Me.pnlHafaalaNew.Controls.Add(Me.Label6)
        Me.pnlHafaalaNew.Controls.Add(Me.rdb365)
        Me.pnlHafaalaNew.Controls.Add(Me.txtHafaala)
        Me.pnlHafaalaNew.Controls.Add(Me.rdb14)
        Me.pnlHafaalaNew.Controls.Add(Me.btnKodChadash)
        Me.pnlHafaalaNew.Location = New System.Drawing.Point(76, 103)
        Me.pnlHafaalaNew.Name = "pnlHafaalaNew"
        Me.pnlHafaalaNew.Size = New System.Drawing.Size(487, 201)
        Me.pnlHafaalaNew.TabIndex = 311
        Me.pnlHafaalaNew.Visible = False
        '
        'rdb999
        '
        Me.rdb999.AutoSize = True
        Me.rdb999.Location = New System.Drawing.Point(77, 16)
        Me.rdb999.Name = "rdb999"
        Me.rdb999.Size = New System.Drawing.Size(51, 17)
        Me.rdb999.TabIndex = 335
        Me.rdb999.Text = "קבוע"
        Me.rdb999.UseVisualStyleBackColor = True
        '
        'btnIshurHafaalaNew
        '
        Me.btnIshurHafaalaNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnIshurHafaalaNew.ForeColor = System.Drawing.Color.Green
        Me.btnIshurHafaalaNew.Location = New System.Drawing.Point(190, 122)
        Me.btnIshurHafaalaNew.Name = "btnIshurHafaalaNew"
        Me.btnIshurHafaalaNew.Size = New System.Drawing.Size(119, 44)
        Me.btnIshurHafaalaNew.TabIndex = 331
        Me.btnIshurHafaalaNew.Text = "הפעל תוכנה"
        Me.btnIshurHafaalaNew.UseVisualStyleBackColor = True
        Me.btnIshurHafaalaNew.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(193, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 14)
        Me.Label6.TabIndex = 328
        Me.Label6.Text = "הקלד קוד הפעלה:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'rdb365
        '
        Me.rdb365.AutoSize = True
        Me.rdb365.Checked = True
        Me.rdb365.Location = New System.Drawing.Point(190, 16)
        Me.rdb365.Name = "rdb365"
        Me.rdb365.Size = New System.Drawing.Size(110, 17)
        Me.rdb365.TabIndex = 334
        Me.rdb365.TabStop = True
        Me.rdb365.Text = "למשך שנה בלבד"
        Me.rdb365.UseVisualStyleBackColor = True
        '
        'txtHafaala
        '
        Me.txtHafaala.Location = New System.Drawing.Point(140, 78)
        Me.txtHafaala.Name = "txtHafaala"
        Me.txtHafaala.Size = New System.Drawing.Size(218, 20)
        Me.txtHafaala.TabIndex = 329
        Me.txtHafaala.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rdb14
        '
        Me.rdb14.AutoSize = True
        Me.rdb14.Location = New System.Drawing.Point(354, 16)
        Me.rdb14.Name = "rdb14"
        Me.rdb14.Size = New System.Drawing.Size(88, 17)
        Me.rdb14.TabIndex = 333
        Me.rdb14.Text = "14 יום בלבד"
        Me.rdb14.UseVisualStyleBackColor = True
        '
        'btnKodChadash
        '
        Me.btnKodChadash.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnKodChadash.Location = New System.Drawing.Point(12, 164)
        Me.btnKodChadash.Name = "btnKodChadash"
        Me.btnKodChadash.Size = New System.Drawing.Size(58, 20)
        Me.btnKodChadash.TabIndex = 332
        Me.btnKodChadash.Text = "קוד חדש"
        Me.btnKodChadash.UseVisualStyleBackColor = True
        '
        'frmNov
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.pnlHafaalaNew)
        Me.Controls.Add(Me.btnSoftwareUpdate)
        Me.Controls.Add(Me.pnlKamutNechasim)
        Me.Controls.Add(Me.btnHosafatNechesNumbers)
        Me.Controls.Add(Me.pnlShidrug)
        Me.Controls.Add(Me.btnBitul)
        Me.Controls.Add(Me.pnlHdSnNew)
        Me.Controls.Add(Me.btnHdSnNew)
        Me.Controls.Add(Me.pnlReshset)
        Me.Controls.Add(Me.btnReshset)
        Me.Controls.Add(Me.pnlHafaala)
        Me.Controls.Add(Me.btnHafaala)
        Me.Controls.Add(Me.btnShidrug)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNov"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "נ . ו . ב"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHafaala.ResumeLayout(False)
        Me.pnlHafaala.PerformLayout()
        Me.pnlReshset.ResumeLayout(False)
        Me.pnlReshset.PerformLayout()
        Me.pnlHdSnNew.ResumeLayout(False)
        Me.pnlHdSnNew.PerformLayout()
        Me.pnlShidrug.ResumeLayout(False)
        Me.pnlKamutNechasim.ResumeLayout(False)
        Me.pnlKamutNechasim.PerformLayout()
        Me.pnlHafaalaNew.ResumeLayout(False)
        Me.pnlHafaalaNew.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnShidrug As System.Windows.Forms.Button
    Friend WithEvents btnHafaala As System.Windows.Forms.Button
    Friend WithEvents pnlHafaala As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblRegEndDate As System.Windows.Forms.Label
    Friend WithEvents lblRegStartDate As System.Windows.Forms.Label
    Friend WithEvents lblModoulType As System.Windows.Forms.Label
    Friend WithEvents btnIshurHafaala As System.Windows.Forms.Button
    Friend WithEvents btnReshset As System.Windows.Forms.Button
    Friend WithEvents pnlReshset As System.Windows.Forms.Panel
    Friend WithEvents btnReshetUpdate As System.Windows.Forms.Button
    Friend WithEvents chkReshset As System.Windows.Forms.CheckBox
    Friend WithEvents btnHdSnNew As System.Windows.Forms.Button
    Friend WithEvents pnlHdSnNew As System.Windows.Forms.Panel
    Friend WithEvents btnHdSnHafel As System.Windows.Forms.Button
    Friend WithEvents lblHdSnOld As System.Windows.Forms.Label
    Friend WithEvents lblHdSnAmi As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblHdSnNew As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents pnlShidrug As System.Windows.Forms.Panel
    Friend WithEvents lstShidrug As System.Windows.Forms.ListBox
    Friend WithEvents btnHosafatNechesNumbers As System.Windows.Forms.Button
    Friend WithEvents pnlKamutNechasim As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblKamutNechasimAmi As System.Windows.Forms.Label
    Friend WithEvents btnKamutNechasimHafel As System.Windows.Forms.Button
    Friend WithEvents lblKamutNechasimNow As System.Windows.Forms.Label
    Friend WithEvents txtKamutNechasimReqest As System.Windows.Forms.TextBox
    Friend WithEvents btnSoftwareUpdate As System.Windows.Forms.Button
    Friend WithEvents pnlHafaalaNew As System.Windows.Forms.Panel
    Friend WithEvents rdb999 As System.Windows.Forms.RadioButton
    Friend WithEvents btnIshurHafaalaNew As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rdb365 As System.Windows.Forms.RadioButton
    Friend WithEvents txtHafaala As System.Windows.Forms.TextBox
    Friend WithEvents rdb14 As System.Windows.Forms.RadioButton
    Friend WithEvents btnKodChadash As System.Windows.Forms.Button
End Class
