Imports Microsoft.VisualBasic
Imports System
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAbout))
        Me.REGLabel = New System.Windows.Forms.Label
        Me.UserNameLabel = New System.Windows.Forms.Label
        Me.EMLabel = New System.Windows.Forms.Label
        Me.SNLabel = New System.Windows.Forms.Label
        Me.ReStartLabel = New System.Windows.Forms.Label
        Me.MetImpLabel = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ChangeButton = New System.Windows.Forms.PictureBox
        Me.BuildLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'REGLabel
        '
        Me.REGLabel.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.REGLabel.Location = New System.Drawing.Point(11, 168)
        Me.REGLabel.Name = "REGLabel"
        Me.REGLabel.Size = New System.Drawing.Size(218, 12)
        Me.REGLabel.Text = "Not Registered"
        Me.REGLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UserNameLabel
        '
        Me.UserNameLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UserNameLabel.Location = New System.Drawing.Point(11, 182)
        Me.UserNameLabel.Name = "UserNameLabel"
        Me.UserNameLabel.Size = New System.Drawing.Size(218, 12)
        Me.UserNameLabel.Text = "None"
        Me.UserNameLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EMLabel
        '
        Me.EMLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.EMLabel.Location = New System.Drawing.Point(11, 196)
        Me.EMLabel.Name = "EMLabel"
        Me.EMLabel.Size = New System.Drawing.Size(218, 12)
        Me.EMLabel.Text = "None"
        Me.EMLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SNLabel
        '
        Me.SNLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SNLabel.Location = New System.Drawing.Point(11, 210)
        Me.SNLabel.Name = "SNLabel"
        Me.SNLabel.Size = New System.Drawing.Size(218, 12)
        Me.SNLabel.Text = "None"
        Me.SNLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ReStartLabel
        '
        Me.ReStartLabel.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular)
        Me.ReStartLabel.ForeColor = System.Drawing.Color.Red
        Me.ReStartLabel.Location = New System.Drawing.Point(11, 238)
        Me.ReStartLabel.Name = "ReStartLabel"
        Me.ReStartLabel.Size = New System.Drawing.Size(218, 26)
        Me.ReStartLabel.Text = "You Have To Re-Start The Program For Any Changes To Take Effect"
        Me.ReStartLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReStartLabel.Visible = False
        '
        'MetImpLabel
        '
        Me.MetImpLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MetImpLabel.Location = New System.Drawing.Point(11, 224)
        Me.MetImpLabel.Name = "MetImpLabel"
        Me.MetImpLabel.Size = New System.Drawing.Size(218, 12)
        Me.MetImpLabel.Text = "Metric"
        Me.MetImpLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 294)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ChangeButton
        '
        Me.ChangeButton.BackColor = System.Drawing.Color.Black
        Me.ChangeButton.Image = CType(resources.GetObject("ChangeButton.Image"), System.Drawing.Image)
        Me.ChangeButton.Location = New System.Drawing.Point(4, 271)
        Me.ChangeButton.Name = "ChangeButton"
        Me.ChangeButton.Size = New System.Drawing.Size(232, 18)
        Me.ChangeButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'BuildLabel
        '
        Me.BuildLabel.BackColor = System.Drawing.Color.DarkGray
        Me.BuildLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BuildLabel.Location = New System.Drawing.Point(7, 23)
        Me.BuildLabel.Name = "BuildLabel"
        Me.BuildLabel.Size = New System.Drawing.Size(70, 15)
        Me.BuildLabel.Text = "1.2.0.0"
        Me.BuildLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.BuildLabel)
        Me.Controls.Add(Me.ChangeButton)
        Me.Controls.Add(Me.MetImpLabel)
        Me.Controls.Add(Me.ReStartLabel)
        Me.Controls.Add(Me.SNLabel)
        Me.Controls.Add(Me.EMLabel)
        Me.Controls.Add(Me.UserNameLabel)
        Me.Controls.Add(Me.REGLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAbout"
        Me.Text = "About Sam's PGC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents REGLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents EMLabel As System.Windows.Forms.Label
    Friend WithEvents SNLabel As System.Windows.Forms.Label
    Friend WithEvents ReStartLabel As System.Windows.Forms.Label
    Friend WithEvents MetImpLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ChangeButton As System.Windows.Forms.PictureBox
    Friend WithEvents BuildLabel As System.Windows.Forms.Label
End Class
