<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPticha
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
        Me.lblShemTochna = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblShemTochna
        '
        Me.lblShemTochna.BackColor = System.Drawing.Color.Transparent
        Me.lblShemTochna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShemTochna.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblShemTochna.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblShemTochna.Location = New System.Drawing.Point(0, 0)
        Me.lblShemTochna.Name = "lblShemTochna"
        Me.lblShemTochna.Size = New System.Drawing.Size(400, 200)
        Me.lblShemTochna.TabIndex = 0
        Me.lblShemTochna.Text = "נ.ו.ב - ניהול ועד בית"
        Me.lblShemTochna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPticha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.VaadBait.My.Resources.Resources.frmBackRnd
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.lblShemTochna)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPticha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "נ.ו.ב - ניהול ועד בית"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblShemTochna As System.Windows.Forms.Label
End Class
