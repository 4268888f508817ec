<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSismaUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSismaUpdate))
        Me.btnSaveNewSisma = New System.Windows.Forms.Button()
        Me.txtNewSisma = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSismaCurrent = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnSaveNewSisma
        '
        Me.btnSaveNewSisma.Location = New System.Drawing.Point(57, 147)
        Me.btnSaveNewSisma.Name = "btnSaveNewSisma"
        Me.btnSaveNewSisma.Size = New System.Drawing.Size(138, 35)
        Me.btnSaveNewSisma.TabIndex = 9
        Me.btnSaveNewSisma.Text = "שמור סיסמא חדשה"
        Me.btnSaveNewSisma.UseVisualStyleBackColor = True
        '
        'txtNewSisma
        '
        Me.txtNewSisma.Location = New System.Drawing.Point(57, 121)
        Me.txtNewSisma.Name = "txtNewSisma"
        Me.txtNewSisma.Size = New System.Drawing.Size(138, 20)
        Me.txtNewSisma.TabIndex = 8
        Me.txtNewSisma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(54, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "הקלד סיסמת כניסה חדשה:"
        '
        'lblSismaCurrent
        '
        Me.lblSismaCurrent.AutoSize = True
        Me.lblSismaCurrent.BackColor = System.Drawing.Color.Transparent
        Me.lblSismaCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSismaCurrent.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSismaCurrent.Location = New System.Drawing.Point(113, 52)
        Me.lblSismaCurrent.Name = "lblSismaCurrent"
        Me.lblSismaCurrent.Size = New System.Drawing.Size(35, 13)
        Me.lblSismaCurrent.TabIndex = 6
        Me.lblSismaCurrent.Text = "0000"
        Me.lblSismaCurrent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(65, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "סיסמת כניסה נוכחית:"
        '
        'frmSismaUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.VaadBait.My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(248, 216)
        Me.Controls.Add(Me.btnSaveNewSisma)
        Me.Controls.Add(Me.txtNewSisma)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSismaCurrent)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSismaUpdate"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "עדכון סיסמת כניסה לתוכנה"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSaveNewSisma As System.Windows.Forms.Button
    Friend WithEvents txtNewSisma As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSismaCurrent As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
