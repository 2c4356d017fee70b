<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScheduler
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnEvent1_Info = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtEvent1_Time2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEvent1_Time1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEvent1_Frequency = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEvent1_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnEvent2_Info = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtEvent2_Time2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEvent2_Time1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEvent2_Frequency = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtEvent2_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnEvent4_Info = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEvent4_Time1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEvent4_Frequency = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEvent4_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnEvent3_Info = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtEvent3_Time1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtEvent3_Frequency = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtEvent3_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnEvent6_Info = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEvent6_Time1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEvent6_Frequency = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEvent6_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnEvent5_Info = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtEvent5_Time1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtEvent5_Frequency = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtEvent5_Description = New System.Windows.Forms.TextBox()
        Me.btnEventsSave = New System.Windows.Forms.Button()
        Me.btnEventsCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnEvent1_Info)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtEvent1_Time2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtEvent1_Time1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtEvent1_Frequency)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtEvent1_Description)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(348, 105)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hourly Event"
        '
        'btnEvent1_Info
        '
        Me.btnEvent1_Info.Location = New System.Drawing.Point(262, 76)
        Me.btnEvent1_Info.Name = "btnEvent1_Info"
        Me.btnEvent1_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent1_Info.TabIndex = 8
        Me.btnEvent1_Info.Text = "Information"
        Me.btnEvent1_Info.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(239, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Time 2"
        '
        'txtEvent1_Time2
        '
        Me.txtEvent1_Time2.Location = New System.Drawing.Point(284, 44)
        Me.txtEvent1_Time2.Name = "txtEvent1_Time2"
        Me.txtEvent1_Time2.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent1_Time2.TabIndex = 6
        Me.txtEvent1_Time2.Text = "3:11 PM"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(135, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Time 1"
        '
        'txtEvent1_Time1
        '
        Me.txtEvent1_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent1_Time1.Name = "txtEvent1_Time1"
        Me.txtEvent1_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent1_Time1.TabIndex = 4
        Me.txtEvent1_Time1.Text = "10:11 AM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Frequency per day"
        '
        'txtEvent1_Frequency
        '
        Me.txtEvent1_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent1_Frequency.Enabled = False
        Me.txtEvent1_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent1_Frequency.Name = "txtEvent1_Frequency"
        Me.txtEvent1_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent1_Frequency.TabIndex = 2
        Me.txtEvent1_Frequency.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Event Description"
        '
        'txtEvent1_Description
        '
        Me.txtEvent1_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent1_Description.Enabled = False
        Me.txtEvent1_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent1_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent1_Description.Name = "txtEvent1_Description"
        Me.txtEvent1_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent1_Description.TabIndex = 0
        Me.txtEvent1_Description.Text = "Get Amazon Orders"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnEvent2_Info)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtEvent2_Time2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtEvent2_Time1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtEvent2_Frequency)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtEvent2_Description)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(348, 105)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hourly Event"
        '
        'btnEvent2_Info
        '
        Me.btnEvent2_Info.Location = New System.Drawing.Point(262, 76)
        Me.btnEvent2_Info.Name = "btnEvent2_Info"
        Me.btnEvent2_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent2_Info.TabIndex = 8
        Me.btnEvent2_Info.Text = "Information"
        Me.btnEvent2_Info.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(239, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Time 2"
        '
        'txtEvent2_Time2
        '
        Me.txtEvent2_Time2.Location = New System.Drawing.Point(284, 44)
        Me.txtEvent2_Time2.Name = "txtEvent2_Time2"
        Me.txtEvent2_Time2.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent2_Time2.TabIndex = 6
        Me.txtEvent2_Time2.Text = "4:11 PM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(135, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Time 1"
        '
        'txtEvent2_Time1
        '
        Me.txtEvent2_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent2_Time1.Name = "txtEvent2_Time1"
        Me.txtEvent2_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent2_Time1.TabIndex = 4
        Me.txtEvent2_Time1.Text = "11:11 AM"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Frequency per day"
        '
        'txtEvent2_Frequency
        '
        Me.txtEvent2_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent2_Frequency.Enabled = False
        Me.txtEvent2_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent2_Frequency.Name = "txtEvent2_Frequency"
        Me.txtEvent2_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent2_Frequency.TabIndex = 2
        Me.txtEvent2_Frequency.Text = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Event Description"
        '
        'txtEvent2_Description
        '
        Me.txtEvent2_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent2_Description.Enabled = False
        Me.txtEvent2_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent2_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent2_Description.Name = "txtEvent2_Description"
        Me.txtEvent2_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent2_Description.TabIndex = 0
        Me.txtEvent2_Description.Text = "Get Shop.com Orders"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnEvent4_Info)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtEvent4_Time1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtEvent4_Frequency)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtEvent4_Description)
        Me.GroupBox3.Location = New System.Drawing.Point(376, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(348, 78)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Daily Event"
        '
        'btnEvent4_Info
        '
        Me.btnEvent4_Info.Location = New System.Drawing.Point(262, 44)
        Me.btnEvent4_Info.Name = "btnEvent4_Info"
        Me.btnEvent4_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent4_Info.TabIndex = 8
        Me.btnEvent4_Info.Text = "Information"
        Me.btnEvent4_Info.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(135, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Time 1"
        '
        'txtEvent4_Time1
        '
        Me.txtEvent4_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent4_Time1.Name = "txtEvent4_Time1"
        Me.txtEvent4_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent4_Time1.TabIndex = 4
        Me.txtEvent4_Time1.Text = "11:11 AM"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Frequency per day"
        '
        'txtEvent4_Frequency
        '
        Me.txtEvent4_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent4_Frequency.Enabled = False
        Me.txtEvent4_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent4_Frequency.Name = "txtEvent4_Frequency"
        Me.txtEvent4_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent4_Frequency.TabIndex = 2
        Me.txtEvent4_Frequency.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Event Description"
        '
        'txtEvent4_Description
        '
        Me.txtEvent4_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent4_Description.Enabled = False
        Me.txtEvent4_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent4_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent4_Description.Name = "txtEvent4_Description"
        Me.txtEvent4_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent4_Description.TabIndex = 0
        Me.txtEvent4_Description.Text = "Fulfill Shop.com Orders"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnEvent3_Info)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtEvent3_Time1)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.txtEvent3_Frequency)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtEvent3_Description)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(348, 75)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Daily Event"
        '
        'btnEvent3_Info
        '
        Me.btnEvent3_Info.Location = New System.Drawing.Point(262, 43)
        Me.btnEvent3_Info.Name = "btnEvent3_Info"
        Me.btnEvent3_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent3_Info.TabIndex = 8
        Me.btnEvent3_Info.Text = "Information"
        Me.btnEvent3_Info.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(135, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Time 1"
        '
        'txtEvent3_Time1
        '
        Me.txtEvent3_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent3_Time1.Name = "txtEvent3_Time1"
        Me.txtEvent3_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent3_Time1.TabIndex = 4
        Me.txtEvent3_Time1.Text = "10:11 AM"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Frequency per day"
        '
        'txtEvent3_Frequency
        '
        Me.txtEvent3_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent3_Frequency.Enabled = False
        Me.txtEvent3_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent3_Frequency.Name = "txtEvent3_Frequency"
        Me.txtEvent3_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent3_Frequency.TabIndex = 2
        Me.txtEvent3_Frequency.Text = "1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Event Description"
        '
        'txtEvent3_Description
        '
        Me.txtEvent3_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent3_Description.Enabled = False
        Me.txtEvent3_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent3_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent3_Description.Name = "txtEvent3_Description"
        Me.txtEvent3_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent3_Description.TabIndex = 0
        Me.txtEvent3_Description.Text = "Fulfill Amazon Orders"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnEvent6_Info)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.txtEvent6_Time1)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.txtEvent6_Frequency)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.txtEvent6_Description)
        Me.GroupBox5.Location = New System.Drawing.Point(376, 178)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(348, 78)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Daily Event"
        '
        'btnEvent6_Info
        '
        Me.btnEvent6_Info.Location = New System.Drawing.Point(262, 44)
        Me.btnEvent6_Info.Name = "btnEvent6_Info"
        Me.btnEvent6_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent6_Info.TabIndex = 8
        Me.btnEvent6_Info.Text = "Information"
        Me.btnEvent6_Info.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(135, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Time 1"
        '
        'txtEvent6_Time1
        '
        Me.txtEvent6_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent6_Time1.Name = "txtEvent6_Time1"
        Me.txtEvent6_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent6_Time1.TabIndex = 4
        Me.txtEvent6_Time1.Text = "11:11 AM"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Frequency per day"
        '
        'txtEvent6_Frequency
        '
        Me.txtEvent6_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent6_Frequency.Enabled = False
        Me.txtEvent6_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent6_Frequency.Name = "txtEvent6_Frequency"
        Me.txtEvent6_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent6_Frequency.TabIndex = 2
        Me.txtEvent6_Frequency.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Event Description"
        '
        'txtEvent6_Description
        '
        Me.txtEvent6_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent6_Description.Enabled = False
        Me.txtEvent6_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent6_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent6_Description.Name = "txtEvent6_Description"
        Me.txtEvent6_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent6_Description.TabIndex = 0
        Me.txtEvent6_Description.Text = "Update Products - Shop.com"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnEvent5_Info)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.txtEvent5_Time1)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.txtEvent5_Frequency)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtEvent5_Description)
        Me.GroupBox6.Location = New System.Drawing.Point(376, 96)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(348, 76)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Daily Event"
        '
        'btnEvent5_Info
        '
        Me.btnEvent5_Info.Location = New System.Drawing.Point(262, 42)
        Me.btnEvent5_Info.Name = "btnEvent5_Info"
        Me.btnEvent5_Info.Size = New System.Drawing.Size(75, 23)
        Me.btnEvent5_Info.TabIndex = 8
        Me.btnEvent5_Info.Text = "Information"
        Me.btnEvent5_Info.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(135, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Time 1"
        '
        'txtEvent5_Time1
        '
        Me.txtEvent5_Time1.Location = New System.Drawing.Point(180, 45)
        Me.txtEvent5_Time1.Name = "txtEvent5_Time1"
        Me.txtEvent5_Time1.Size = New System.Drawing.Size(53, 20)
        Me.txtEvent5_Time1.TabIndex = 4
        Me.txtEvent5_Time1.Text = "10:11 AM"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Frequency per day"
        '
        'txtEvent5_Frequency
        '
        Me.txtEvent5_Frequency.BackColor = System.Drawing.Color.White
        Me.txtEvent5_Frequency.Enabled = False
        Me.txtEvent5_Frequency.Location = New System.Drawing.Point(103, 45)
        Me.txtEvent5_Frequency.Name = "txtEvent5_Frequency"
        Me.txtEvent5_Frequency.Size = New System.Drawing.Size(26, 20)
        Me.txtEvent5_Frequency.TabIndex = 2
        Me.txtEvent5_Frequency.Text = "1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(91, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Event Description"
        '
        'txtEvent5_Description
        '
        Me.txtEvent5_Description.BackColor = System.Drawing.Color.White
        Me.txtEvent5_Description.Enabled = False
        Me.txtEvent5_Description.ForeColor = System.Drawing.Color.Black
        Me.txtEvent5_Description.Location = New System.Drawing.Point(103, 19)
        Me.txtEvent5_Description.Name = "txtEvent5_Description"
        Me.txtEvent5_Description.Size = New System.Drawing.Size(234, 20)
        Me.txtEvent5_Description.TabIndex = 0
        Me.txtEvent5_Description.Text = "Update Products - Amazon"
        '
        'btnEventsSave
        '
        Me.btnEventsSave.Location = New System.Drawing.Point(556, 283)
        Me.btnEventsSave.Name = "btnEventsSave"
        Me.btnEventsSave.Size = New System.Drawing.Size(75, 23)
        Me.btnEventsSave.TabIndex = 6
        Me.btnEventsSave.Text = "&Save"
        Me.btnEventsSave.UseVisualStyleBackColor = True
        '
        'btnEventsCancel
        '
        Me.btnEventsCancel.Location = New System.Drawing.Point(649, 283)
        Me.btnEventsCancel.Name = "btnEventsCancel"
        Me.btnEventsCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnEventsCancel.TabIndex = 0
        Me.btnEventsCancel.Text = "&Cancel"
        Me.btnEventsCancel.UseVisualStyleBackColor = True
        '
        'frmScheduler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 330)
        Me.Controls.Add(Me.btnEventsCancel)
        Me.Controls.Add(Me.btnEventsSave)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmScheduler"
        Me.Text = "DorreRia Automation ©2008 All rights reserved"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEvent1_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEvent1_Description As System.Windows.Forms.TextBox
    Friend WithEvents btnEvent1_Info As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtEvent1_Time2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtEvent1_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEvent2_Info As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEvent2_Time2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEvent2_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEvent2_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEvent2_Description As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEvent4_Info As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEvent4_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEvent4_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEvent4_Description As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEvent3_Info As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEvent3_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtEvent3_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEvent3_Description As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEvent6_Info As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtEvent6_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEvent6_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEvent6_Description As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEvent5_Info As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtEvent5_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtEvent5_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtEvent5_Description As System.Windows.Forms.TextBox
    Friend WithEvents btnEventsSave As System.Windows.Forms.Button
    Friend WithEvents btnEventsCancel As System.Windows.Forms.Button
End Class
