Imports Microsoft.VisualBasic
Imports System
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDetails))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.SNTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.EMTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.MIRadioButton2 = New System.Windows.Forms.RadioButton
        Me.MIRadioButton1 = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(3, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(234, 15)
        Me.Label1.Text = "Name"
        '
        'NameTextBox
        '
        Me.NameTextBox.Enabled = False
        Me.NameTextBox.Location = New System.Drawing.Point(3, 202)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(234, 21)
        Me.NameTextBox.TabIndex = 1
        '
        'SNTextBox
        '
        Me.SNTextBox.Location = New System.Drawing.Point(3, 18)
        Me.SNTextBox.Name = "SNTextBox"
        Me.SNTextBox.Size = New System.Drawing.Size(234, 21)
        Me.SNTextBox.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(234, 15)
        Me.Label3.Text = "Serial Number"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EMTextBox
        '
        Me.EMTextBox.Enabled = False
        Me.EMTextBox.Location = New System.Drawing.Point(3, 244)
        Me.EMTextBox.Name = "EMTextBox"
        Me.EMTextBox.Size = New System.Drawing.Size(234, 21)
        Me.EMTextBox.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(3, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 15)
        Me.Label4.Text = "E-Mail"
        '
        'MIRadioButton2
        '
        Me.MIRadioButton2.Location = New System.Drawing.Point(3, 65)
        Me.MIRadioButton2.Name = "MIRadioButton2"
        Me.MIRadioButton2.Size = New System.Drawing.Size(100, 20)
        Me.MIRadioButton2.TabIndex = 20
        Me.MIRadioButton2.TabStop = False
        Me.MIRadioButton2.Text = "Imperial"
        '
        'MIRadioButton1
        '
        Me.MIRadioButton1.Checked = True
        Me.MIRadioButton1.Location = New System.Drawing.Point(3, 45)
        Me.MIRadioButton1.Name = "MIRadioButton1"
        Me.MIRadioButton1.Size = New System.Drawing.Size(100, 20)
        Me.MIRadioButton1.TabIndex = 19
        Me.MIRadioButton1.Text = "Metric"
        '
        'FormDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.MIRadioButton2)
        Me.Controls.Add(Me.MIRadioButton1)
        Me.Controls.Add(Me.EMTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SNTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormDetails"
        Me.Text = "Registration"
        Me.ResumeLayout(False)

    End Sub
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MIRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents MIRadioButton1 As System.Windows.Forms.RadioButton
End Class
