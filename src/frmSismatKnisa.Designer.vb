<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSismatKnisa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSismatKnisa))
        Me.btnSaveNewSisma = New System.Windows.Forms.Button()
        Me.txtNewSisma = New System.Windows.Forms.TextBox()
        Me.lblSismaKoteret = New System.Windows.Forms.Label()
        Me.picLoading = New System.Windows.Forms.PictureBox()
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveNewSisma
        '
        Me.btnSaveNewSisma.BackColor = System.Drawing.Color.DimGray
        Me.btnSaveNewSisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSaveNewSisma.ForeColor = System.Drawing.Color.White
        Me.btnSaveNewSisma.Location = New System.Drawing.Point(50, 80)
        Me.btnSaveNewSisma.Name = "btnSaveNewSisma"
        Me.btnSaveNewSisma.Size = New System.Drawing.Size(138, 26)
        Me.btnSaveNewSisma.TabIndex = 8
        Me.btnSaveNewSisma.Text = "הפעל תוכנה"
        Me.btnSaveNewSisma.UseVisualStyleBackColor = False
        Me.btnSaveNewSisma.Visible = False
        '
        'txtNewSisma
        '
        Me.txtNewSisma.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNewSisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtNewSisma.Location = New System.Drawing.Point(50, 54)
        Me.txtNewSisma.Name = "txtNewSisma"
        Me.txtNewSisma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewSisma.Size = New System.Drawing.Size(138, 24)
        Me.txtNewSisma.TabIndex = 7
        Me.txtNewSisma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNewSisma.Visible = False
        '
        'lblSismaKoteret
        '
        Me.lblSismaKoteret.AutoSize = True
        Me.lblSismaKoteret.BackColor = System.Drawing.Color.Transparent
        Me.lblSismaKoteret.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSismaKoteret.ForeColor = System.Drawing.Color.DimGray
        Me.lblSismaKoteret.Location = New System.Drawing.Point(48, 38)
        Me.lblSismaKoteret.Name = "lblSismaKoteret"
        Me.lblSismaKoteret.Size = New System.Drawing.Size(140, 13)
        Me.lblSismaKoteret.TabIndex = 6
        Me.lblSismaKoteret.Text = "נא הקלד סיסמת כניסה"
        '
        'picLoading
        '
        Me.picLoading.BackColor = System.Drawing.Color.Transparent
        Me.picLoading.Image = My.Resources.Resources.loading14
        Me.picLoading.Location = New System.Drawing.Point(3, 54)
        Me.picLoading.Name = "picLoading"
        Me.picLoading.Size = New System.Drawing.Size(235, 73)
        Me.picLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLoading.TabIndex = 9
        Me.picLoading.TabStop = False
        Me.picLoading.Visible = False
        '
        'frmSismatKnisa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(240, 154)
        Me.Controls.Add(Me.picLoading)
        Me.Controls.Add(Me.btnSaveNewSisma)
        Me.Controls.Add(Me.txtNewSisma)
        Me.Controls.Add(Me.lblSismaKoteret)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSismatKnisa"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ברוכים הבאים - סיסמת כניסה"
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSaveNewSisma As System.Windows.Forms.Button
    Friend WithEvents txtNewSisma As System.Windows.Forms.TextBox
    Friend WithEvents lblSismaKoteret As System.Windows.Forms.Label
    Friend WithEvents picLoading As System.Windows.Forms.PictureBox
End Class
