<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.tbsdt1 = New System.Windows.Forms.TextBox()
        Me.tbsdt2 = New System.Windows.Forms.TextBox()
        Me.tbsdt3 = New System.Windows.Forms.TextBox()
        Me.btndownload = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbsdt5 = New System.Windows.Forms.TextBox()
        Me.tbsdt4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbcallall = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbwz06 = New System.Windows.Forms.ComboBox()
        Me.cmbwz05 = New System.Windows.Forms.ComboBox()
        Me.cmbwz04 = New System.Windows.Forms.ComboBox()
        Me.cmbwz03 = New System.Windows.Forms.ComboBox()
        Me.tbwz06 = New System.Windows.Forms.TextBox()
        Me.cb04 = New System.Windows.Forms.CheckBox()
        Me.cb03 = New System.Windows.Forms.CheckBox()
        Me.cb02 = New System.Windows.Forms.CheckBox()
        Me.cb01 = New System.Windows.Forms.CheckBox()
        Me.cmbwz02 = New System.Windows.Forms.ComboBox()
        Me.tbwz05 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbwz01 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbwz04 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbwz03 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbwz02 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbwz01 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.prb = New System.Windows.Forms.ProgressBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cb06 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnabout = New System.Windows.Forms.Button()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cb08 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbdelay = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbpass = New System.Windows.Forms.TextBox()
        Me.cb09 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cb10 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbswt = New System.Windows.Forms.NumericUpDown()
        Me.cb11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbdelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbswt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbsdt1
        '
        Me.tbsdt1.Location = New System.Drawing.Point(74, 23)
        Me.tbsdt1.MaxLength = 11
        Me.tbsdt1.Name = "tbsdt1"
        Me.tbsdt1.Size = New System.Drawing.Size(86, 18)
        Me.tbsdt1.TabIndex = 10
        '
        'tbsdt2
        '
        Me.tbsdt2.Location = New System.Drawing.Point(74, 46)
        Me.tbsdt2.MaxLength = 11
        Me.tbsdt2.Name = "tbsdt2"
        Me.tbsdt2.Size = New System.Drawing.Size(86, 18)
        Me.tbsdt2.TabIndex = 10
        '
        'tbsdt3
        '
        Me.tbsdt3.Location = New System.Drawing.Point(74, 68)
        Me.tbsdt3.MaxLength = 11
        Me.tbsdt3.Name = "tbsdt3"
        Me.tbsdt3.Size = New System.Drawing.Size(86, 18)
        Me.tbsdt3.TabIndex = 10
        '
        'btndownload
        '
        Me.btndownload.Location = New System.Drawing.Point(25, 389)
        Me.btndownload.Name = "btndownload"
        Me.btndownload.Size = New System.Drawing.Size(64, 20)
        Me.btndownload.TabIndex = 8
        Me.btndownload.Text = "Download"
        Me.btndownload.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Phone 01"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Phone 02"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Phone 03" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbsdt5)
        Me.GroupBox2.Controls.Add(Me.tbsdt4)
        Me.GroupBox2.Controls.Add(Me.tbsdt3)
        Me.GroupBox2.Controls.Add(Me.tbsdt2)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.tbsdt1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cbcallall)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 175)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cài đặt số điện thoại"
        '
        'tbsdt5
        '
        Me.tbsdt5.Location = New System.Drawing.Point(74, 113)
        Me.tbsdt5.MaxLength = 11
        Me.tbsdt5.Name = "tbsdt5"
        Me.tbsdt5.Size = New System.Drawing.Size(86, 18)
        Me.tbsdt5.TabIndex = 10
        '
        'tbsdt4
        '
        Me.tbsdt4.Location = New System.Drawing.Point(74, 91)
        Me.tbsdt4.MaxLength = 11
        Me.tbsdt4.Name = "tbsdt4"
        Me.tbsdt4.Size = New System.Drawing.Size(86, 18)
        Me.tbsdt4.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 138)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Phone call:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Phone 05"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Phone 04"
        '
        'cbcallall
        '
        Me.cbcallall.AutoSize = True
        Me.cbcallall.Location = New System.Drawing.Point(74, 137)
        Me.cbcallall.Name = "cbcallall"
        Me.cbcallall.Size = New System.Drawing.Size(59, 17)
        Me.cbcallall.TabIndex = 11
        Me.cbcallall.Text = "call alls"
        Me.cbcallall.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbwz06)
        Me.GroupBox3.Controls.Add(Me.cmbwz05)
        Me.GroupBox3.Controls.Add(Me.cmbwz04)
        Me.GroupBox3.Controls.Add(Me.cmbwz03)
        Me.GroupBox3.Controls.Add(Me.tbwz06)
        Me.GroupBox3.Controls.Add(Me.cb04)
        Me.GroupBox3.Controls.Add(Me.cb03)
        Me.GroupBox3.Controls.Add(Me.cb02)
        Me.GroupBox3.Controls.Add(Me.cb01)
        Me.GroupBox3.Controls.Add(Me.cmbwz02)
        Me.GroupBox3.Controls.Add(Me.tbwz05)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.cmbwz01)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.tbwz04)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.tbwz03)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.tbwz02)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.tbwz01)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(13, 203)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(481, 180)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cài đặt nội dung tin nhắn"
        '
        'cmbwz06
        '
        Me.cmbwz06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz06.FormattingEnabled = True
        Me.cmbwz06.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz06.Location = New System.Drawing.Point(297, 133)
        Me.cmbwz06.Name = "cmbwz06"
        Me.cmbwz06.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz06.TabIndex = 16
        '
        'cmbwz05
        '
        Me.cmbwz05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz05.FormattingEnabled = True
        Me.cmbwz05.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz05.Location = New System.Drawing.Point(297, 110)
        Me.cmbwz05.Name = "cmbwz05"
        Me.cmbwz05.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz05.TabIndex = 16
        '
        'cmbwz04
        '
        Me.cmbwz04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz04.FormattingEnabled = True
        Me.cmbwz04.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz04.Location = New System.Drawing.Point(297, 87)
        Me.cmbwz04.Name = "cmbwz04"
        Me.cmbwz04.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz04.TabIndex = 16
        '
        'cmbwz03
        '
        Me.cmbwz03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz03.FormattingEnabled = True
        Me.cmbwz03.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz03.Location = New System.Drawing.Point(297, 64)
        Me.cmbwz03.Name = "cmbwz03"
        Me.cmbwz03.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz03.TabIndex = 16
        '
        'tbwz06
        '
        Me.tbwz06.Location = New System.Drawing.Point(74, 134)
        Me.tbwz06.MaxLength = 30
        Me.tbwz06.Name = "tbwz06"
        Me.tbwz06.Size = New System.Drawing.Size(221, 18)
        Me.tbwz06.TabIndex = 0
        '
        'cb04
        '
        Me.cb04.AutoSize = True
        Me.cb04.Location = New System.Drawing.Point(352, 90)
        Me.cb04.Name = "cb04"
        Me.cb04.Size = New System.Drawing.Size(71, 17)
        Me.cb04.TabIndex = 11
        Me.cb04.Text = "RL-04 On"
        Me.cb04.UseVisualStyleBackColor = True
        '
        'cb03
        '
        Me.cb03.AutoSize = True
        Me.cb03.Location = New System.Drawing.Point(352, 68)
        Me.cb03.Name = "cb03"
        Me.cb03.Size = New System.Drawing.Size(71, 17)
        Me.cb03.TabIndex = 11
        Me.cb03.Text = "RL-03 On"
        Me.cb03.UseVisualStyleBackColor = True
        '
        'cb02
        '
        Me.cb02.AutoSize = True
        Me.cb02.Location = New System.Drawing.Point(352, 45)
        Me.cb02.Name = "cb02"
        Me.cb02.Size = New System.Drawing.Size(71, 17)
        Me.cb02.TabIndex = 11
        Me.cb02.Text = "RL-02 On"
        Me.cb02.UseVisualStyleBackColor = True
        '
        'cb01
        '
        Me.cb01.AutoSize = True
        Me.cb01.Location = New System.Drawing.Point(352, 22)
        Me.cb01.Name = "cb01"
        Me.cb01.Size = New System.Drawing.Size(71, 17)
        Me.cb01.TabIndex = 11
        Me.cb01.Text = "RL-01 On"
        Me.cb01.UseVisualStyleBackColor = True
        '
        'cmbwz02
        '
        Me.cmbwz02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz02.FormattingEnabled = True
        Me.cmbwz02.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz02.Location = New System.Drawing.Point(297, 42)
        Me.cmbwz02.Name = "cmbwz02"
        Me.cmbwz02.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz02.TabIndex = 16
        '
        'tbwz05
        '
        Me.tbwz05.Location = New System.Drawing.Point(74, 111)
        Me.tbwz05.MaxLength = 30
        Me.tbwz05.Name = "tbwz05"
        Me.tbwz05.Size = New System.Drawing.Size(221, 18)
        Me.tbwz05.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Ngõ vào 06:"
        '
        'cmbwz01
        '
        Me.cmbwz01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbwz01.FormattingEnabled = True
        Me.cmbwz01.Items.AddRange(New Object() {"NO", "NC"})
        Me.cmbwz01.Location = New System.Drawing.Point(297, 19)
        Me.cmbwz01.Name = "cmbwz01"
        Me.cmbwz01.Size = New System.Drawing.Size(43, 21)
        Me.cmbwz01.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Ngõ vào 05:"
        '
        'tbwz04
        '
        Me.tbwz04.Location = New System.Drawing.Point(74, 88)
        Me.tbwz04.MaxLength = 30
        Me.tbwz04.Name = "tbwz04"
        Me.tbwz04.Size = New System.Drawing.Size(221, 18)
        Me.tbwz04.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Ngõ vào 04:"
        '
        'tbwz03
        '
        Me.tbwz03.Location = New System.Drawing.Point(74, 65)
        Me.tbwz03.MaxLength = 30
        Me.tbwz03.Name = "tbwz03"
        Me.tbwz03.Size = New System.Drawing.Size(221, 18)
        Me.tbwz03.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Ngõ vào 03:"
        '
        'tbwz02
        '
        Me.tbwz02.Location = New System.Drawing.Point(74, 42)
        Me.tbwz02.MaxLength = 30
        Me.tbwz02.Name = "tbwz02"
        Me.tbwz02.Size = New System.Drawing.Size(221, 18)
        Me.tbwz02.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Ngõ vào 02:"
        '
        'tbwz01
        '
        Me.tbwz01.Location = New System.Drawing.Point(74, 20)
        Me.tbwz01.MaxLength = 30
        Me.tbwz01.Name = "tbwz01"
        Me.tbwz01.Size = New System.Drawing.Size(221, 18)
        Me.tbwz01.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Ngõ vào 01:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(452, 430)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "......."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 425)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Trạng thái:"
        '
        'prb
        '
        Me.prb.Location = New System.Drawing.Point(66, 423)
        Me.prb.Name = "prb"
        Me.prb.Size = New System.Drawing.Size(381, 20)
        Me.prb.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(119, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Kích hoạt khi khởi động:"
        '
        'cb06
        '
        Me.cb06.AutoSize = True
        Me.cb06.Location = New System.Drawing.Point(135, 42)
        Me.cb06.Name = "cb06"
        Me.cb06.Size = New System.Drawing.Size(100, 17)
        Me.cb06.TabIndex = 11
        Me.cb06.Text = "Wakeup Enable"
        Me.cb06.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 154)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 13)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Thời gian báo động:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(187, 153)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Phút"
        '
        'btnabout
        '
        Me.btnabout.Location = New System.Drawing.Point(105, 389)
        Me.btnabout.Name = "btnabout"
        Me.btnabout.Size = New System.Drawing.Size(64, 20)
        Me.btnabout.TabIndex = 8
        Me.btnabout.Text = "Giới thiệu"
        Me.btnabout.UseVisualStyleBackColor = True
        '
        'cmbtime
        '
        Me.cmbtime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbtime.Location = New System.Drawing.Point(134, 150)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(47, 21)
        Me.cmbtime.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Tắt còi khi báo động:"
        '
        'cb08
        '
        Me.cb08.AutoSize = True
        Me.cb08.Location = New System.Drawing.Point(135, 82)
        Me.cb08.Name = "cb08"
        Me.cb08.Size = New System.Drawing.Size(74, 17)
        Me.cb08.TabIndex = 11
        Me.cb08.Text = "Sound Off"
        Me.cb08.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbdelay)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cmbtime)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cb06)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.tbpass)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.cb08)
        Me.GroupBox1.Controls.Add(Me.cb09)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.cb10)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Location = New System.Drawing.Point(239, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(255, 175)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cài đặt chung"
        '
        'tbdelay
        '
        Me.tbdelay.Location = New System.Drawing.Point(135, 126)
        Me.tbdelay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.tbdelay.Name = "tbdelay"
        Me.tbdelay.Size = New System.Drawing.Size(46, 18)
        Me.tbdelay.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(187, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Giây"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Thời gian trễ (input delay):"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(122, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Mật mã điều khiển SMS:"
        '
        'tbpass
        '
        Me.tbpass.Location = New System.Drawing.Point(135, 17)
        Me.tbpass.MaxLength = 4
        Me.tbpass.Name = "tbpass"
        Me.tbpass.Size = New System.Drawing.Size(46, 18)
        Me.tbpass.TabIndex = 10
        '
        'cb09
        '
        Me.cb09.AutoSize = True
        Me.cb09.Location = New System.Drawing.Point(135, 103)
        Me.cb09.Name = "cb09"
        Me.cb09.Size = New System.Drawing.Size(83, 17)
        Me.cb09.TabIndex = 11
        Me.cb09.Text = "RL-04 Alarm"
        Me.cb09.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 103)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 13)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "RL-04 là ngõ ra báo động:"
        '
        'cb10
        '
        Me.cb10.AutoSize = True
        Me.cb10.Location = New System.Drawing.Point(135, 62)
        Me.cb10.Name = "cb10"
        Me.cb10.Size = New System.Drawing.Size(97, 17)
        Me.cb10.TabIndex = 11
        Me.cb10.Text = "Power up SMS"
        Me.cb10.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Nhắn tin khi khởi động:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Location = New System.Drawing.Point(428, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "oC"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(248, 187)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Nhiệt độ báo động:"
        Me.Label10.Visible = False
        '
        'tbswt
        '
        Me.tbswt.Enabled = False
        Me.tbswt.Location = New System.Drawing.Point(376, 186)
        Me.tbswt.Name = "tbswt"
        Me.tbswt.Size = New System.Drawing.Size(46, 18)
        Me.tbswt.TabIndex = 17
        Me.tbswt.Visible = False
        '
        'cb11
        '
        Me.cb11.AutoSize = True
        Me.cb11.Enabled = False
        Me.cb11.Location = New System.Drawing.Point(452, 187)
        Me.cb11.Name = "cb11"
        Me.cb11.Size = New System.Drawing.Size(38, 17)
        Me.cb11.TabIndex = 11
        Me.cb11.Text = "<0"
        Me.cb11.UseVisualStyleBackColor = True
        Me.cb11.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(506, 456)
        Me.Controls.Add(Me.tbswt)
        Me.Controls.Add(Me.prb)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnabout)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btndownload)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cb11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TH Programmer"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbdelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbswt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbsdt1 As System.Windows.Forms.TextBox
    Friend WithEvents tbsdt2 As System.Windows.Forms.TextBox
    Friend WithEvents tbsdt3 As System.Windows.Forms.TextBox
    Friend WithEvents btndownload As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbsdt5 As System.Windows.Forms.TextBox
    Friend WithEvents tbsdt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbwz04 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbwz03 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbwz02 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbwz01 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents prb As System.Windows.Forms.ProgressBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cb06 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnabout As System.Windows.Forms.Button
    Friend WithEvents cmbtime As System.Windows.Forms.ComboBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmbwz01 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbwz04 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbwz03 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbwz02 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cb08 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cb10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tbpass As System.Windows.Forms.TextBox
    Friend WithEvents cb09 As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbwz06 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbwz05 As System.Windows.Forms.ComboBox
    Friend WithEvents tbwz06 As System.Windows.Forms.TextBox
    Friend WithEvents tbwz05 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cb04 As System.Windows.Forms.CheckBox
    Friend WithEvents cb03 As System.Windows.Forms.CheckBox
    Friend WithEvents cb02 As System.Windows.Forms.CheckBox
    Friend WithEvents cb01 As System.Windows.Forms.CheckBox
    Friend WithEvents tbdelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbswt As System.Windows.Forms.NumericUpDown
    Friend WithEvents cb11 As System.Windows.Forms.CheckBox
    Friend WithEvents cbcallall As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label

End Class
