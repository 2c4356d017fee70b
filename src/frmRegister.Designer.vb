<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txtHDSerial = New System.Windows.Forms.TextBox()
        Me.txtCPUSerial = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(475, 161)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'txtHDSerial
        '
        Me.txtHDSerial.BackColor = System.Drawing.SystemColors.Control
        Me.txtHDSerial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHDSerial.Location = New System.Drawing.Point(82, 333)
        Me.txtHDSerial.Name = "txtHDSerial"
        Me.txtHDSerial.Size = New System.Drawing.Size(370, 13)
        Me.txtHDSerial.TabIndex = 1
        '
        'txtCPUSerial
        '
        Me.txtCPUSerial.BackColor = System.Drawing.SystemColors.Control
        Me.txtCPUSerial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCPUSerial.Location = New System.Drawing.Point(82, 362)
        Me.txtCPUSerial.Name = "txtCPUSerial"
        Me.txtCPUSerial.Size = New System.Drawing.Size(370, 13)
        Me.txtCPUSerial.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 333)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "HD Serial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 362)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "CPU Serial"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(240, 241)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "I Accept"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(374, 241)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "I do not Accept"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(156, 197)
        Me.txt1.MaxLength = 5
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(61, 20)
        Me.txt1.TabIndex = 7
        Me.txt1.Text = "KJFDK"
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(223, 197)
        Me.txt2.MaxLength = 5
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(61, 20)
        Me.txt2.TabIndex = 8
        Me.txt2.Text = "LUIRO"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(290, 197)
        Me.txt3.MaxLength = 5
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(61, 20)
        Me.txt3.TabIndex = 9
        Me.txt3.Text = "WERNM"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(357, 197)
        Me.txt4.MaxLength = 5
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(61, 20)
        Me.txt4.TabIndex = 10
        Me.txt4.Text = "LXCZX"
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(424, 197)
        Me.txt5.MaxLength = 5
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(61, 20)
        Me.txt5.TabIndex = 11
        Me.txt5.Text = "CPOIQ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Enter Your Product Key"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(21, 378)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 287)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCPUSerial)
        Me.Controls.Add(Me.txtHDSerial)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frmRegister"
        Me.Text = "DorreRia™ Installation Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents txtHDSerial As TextBox
    Friend WithEvents txtCPUSerial As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents txt1 As TextBox
    Friend WithEvents txt2 As TextBox
    Friend WithEvents txt3 As TextBox
    Friend WithEvents txt4 As TextBox
    Friend WithEvents txt5 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
End Class
