<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVideo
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
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.wbrVideo = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPeula.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblPeula.Location = New System.Drawing.Point(0, 0)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(784, 40)
        Me.lblPeula.TabIndex = 0
        Me.lblPeula.Text = "סרטון הדרכה"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wbrVideo
        '
        Me.wbrVideo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrVideo.Location = New System.Drawing.Point(0, 40)
        Me.wbrVideo.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrVideo.Name = "wbrVideo"
        Me.wbrVideo.Size = New System.Drawing.Size(784, 522)
        Me.wbrVideo.TabIndex = 1
        '
        'frmVideo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.VaadBait.My.Resources.Resources.frmBackRnd
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.wbrVideo)
        Me.Controls.Add(Me.lblPeula)
        Me.Name = "frmVideo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "סרטון הדרכה"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents wbrVideo As System.Windows.Forms.WebBrowser
End Class
