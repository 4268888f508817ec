<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGibuy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGibuy))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.fbdGibuy = New System.Windows.Forms.FolderBrowserDialog()
        Me.txtDirectoryDestination = New System.Windows.Forms.TextBox()
        Me.btnDirectoryChoose = New System.Windows.Forms.Button()
        Me.btnGibuy = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.Backup_restore_32
        Me.PictureBox2.Location = New System.Drawing.Point(21, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 343
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Backup_restore_32
        Me.PictureBox1.Location = New System.Drawing.Point(841, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 342
        Me.PictureBox1.TabStop = False
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(59, 23)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(776, 23)
        Me.lblPeula.TabIndex = 341
        Me.lblPeula.Text = "גיבוי נתונים"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btnVideo.Location = New System.Drawing.Point(78, 497)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 345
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
        Me.btnBitul.Location = New System.Drawing.Point(21, 497)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 344
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'txtDirectoryDestination
        '
        Me.txtDirectoryDestination.Location = New System.Drawing.Point(299, 170)
        Me.txtDirectoryDestination.Name = "txtDirectoryDestination"
        Me.txtDirectoryDestination.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDirectoryDestination.Size = New System.Drawing.Size(293, 20)
        Me.txtDirectoryDestination.TabIndex = 346
        '
        'btnDirectoryChoose
        '
        Me.btnDirectoryChoose.Location = New System.Drawing.Point(299, 136)
        Me.btnDirectoryChoose.Name = "btnDirectoryChoose"
        Me.btnDirectoryChoose.Size = New System.Drawing.Size(293, 28)
        Me.btnDirectoryChoose.TabIndex = 347
        Me.btnDirectoryChoose.Text = "לחץ כאן לבחירת תיקיית יעד לביצוע הגיבוי"
        Me.btnDirectoryChoose.UseVisualStyleBackColor = True
        '
        'btnGibuy
        '
        Me.btnGibuy.BackgroundImage = My.Resources.Resources.Backup_restore_32
        Me.btnGibuy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnGibuy.Enabled = False
        Me.btnGibuy.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGibuy.Location = New System.Drawing.Point(374, 232)
        Me.btnGibuy.Name = "btnGibuy"
        Me.btnGibuy.Size = New System.Drawing.Size(148, 81)
        Me.btnGibuy.TabIndex = 348
        Me.btnGibuy.Text = "לחץ כאן לביצוע הגיבוי"
        Me.btnGibuy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGibuy.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(595, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 349
        Me.Label1.Text = "תיקיית יעד לגיבוי:"
        '
        'frmGibuy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnGibuy)
        Me.Controls.Add(Me.btnDirectoryChoose)
        Me.Controls.Add(Me.txtDirectoryDestination)
        Me.Controls.Add(Me.btnVideo)
        Me.Controls.Add(Me.btnBitul)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGibuy"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "גיבוי נתונים"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents fbdGibuy As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtDirectoryDestination As System.Windows.Forms.TextBox
    Friend WithEvents btnDirectoryChoose As System.Windows.Forms.Button
    Friend WithEvents btnGibuy As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
