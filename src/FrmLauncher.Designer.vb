<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLauncher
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLauncher))
        Me.PicSplash = New System.Windows.Forms.PictureBox()
        Me.PicAbout = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblThirdColor = New System.Windows.Forms.Label()
        Me.LblSecondaryColor = New System.Windows.Forms.Label()
        Me.LblPrimaryColor = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PicSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PicSplash
        '
        Me.PicSplash.Image = CType(resources.GetObject("PicSplash.Image"), System.Drawing.Image)
        Me.PicSplash.Location = New System.Drawing.Point(12, 70)
        Me.PicSplash.Name = "PicSplash"
        Me.PicSplash.Size = New System.Drawing.Size(250, 360)
        Me.PicSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicSplash.TabIndex = 0
        Me.PicSplash.TabStop = False
        '
        'PicAbout
        '
        Me.PicAbout.Image = CType(resources.GetObject("PicAbout.Image"), System.Drawing.Image)
        Me.PicAbout.Location = New System.Drawing.Point(268, 70)
        Me.PicAbout.Name = "PicAbout"
        Me.PicAbout.Size = New System.Drawing.Size(364, 418)
        Me.PicAbout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAbout.TabIndex = 1
        Me.PicAbout.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblThirdColor)
        Me.Panel1.Controls.Add(Me.LblSecondaryColor)
        Me.Panel1.Controls.Add(Me.LblPrimaryColor)
        Me.Panel1.Location = New System.Drawing.Point(638, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(281, 99)
        Me.Panel1.TabIndex = 2
        '
        'LblThirdColor
        '
        Me.LblThirdColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LblThirdColor.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblThirdColor.ForeColor = System.Drawing.Color.White
        Me.LblThirdColor.Location = New System.Drawing.Point(0, 61)
        Me.LblThirdColor.Name = "LblThirdColor"
        Me.LblThirdColor.Size = New System.Drawing.Size(281, 29)
        Me.LblThirdColor.TabIndex = 2
        Me.LblThirdColor.Text = "Third Color"
        Me.LblThirdColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSecondaryColor
        '
        Me.LblSecondaryColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.LblSecondaryColor.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblSecondaryColor.ForeColor = System.Drawing.Color.White
        Me.LblSecondaryColor.Location = New System.Drawing.Point(0, 32)
        Me.LblSecondaryColor.Name = "LblSecondaryColor"
        Me.LblSecondaryColor.Size = New System.Drawing.Size(281, 29)
        Me.LblSecondaryColor.TabIndex = 1
        Me.LblSecondaryColor.Text = "Secondary Color"
        Me.LblSecondaryColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrimaryColor
        '
        Me.LblPrimaryColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.LblPrimaryColor.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblPrimaryColor.ForeColor = System.Drawing.Color.White
        Me.LblPrimaryColor.Location = New System.Drawing.Point(0, 0)
        Me.LblPrimaryColor.Name = "LblPrimaryColor"
        Me.LblPrimaryColor.Size = New System.Drawing.Size(281, 32)
        Me.LblPrimaryColor.TabIndex = 0
        Me.LblPrimaryColor.Text = "Primary Color"
        Me.LblPrimaryColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "From Property page Change  background image"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "From Property page Change  background image"
        '
        'FrmLauncher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(953, 510)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PicAbout)
        Me.Controls.Add(Me.PicSplash)
        Me.Name = "FrmLauncher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PicSplash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PicSplash As PictureBox
    Friend WithEvents PicAbout As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblSecondaryColor As Label
    Friend WithEvents LblPrimaryColor As Label
    Friend WithEvents LblThirdColor As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
