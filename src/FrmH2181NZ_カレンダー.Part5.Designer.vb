Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblTenki35
        '
        Me.lblTenki35.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki35.Name = "lblTenki35"
        Me.lblTenki35.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki35.TabIndex = 343
        Me.lblTenki35.Text = "1234567890"
        Me.lblTenki35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki36
        '
        Me.lblTenki36.BackColor = System.Drawing.Color.White
        Me.lblTenki36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki36.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki36.Name = "lblTenki36"
        Me.lblTenki36.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki36.TabIndex = 344
        Me.lblTenki36.Text = "1234567890"
        Me.lblTenki36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki37
        '
        Me.lblTenki37.BackColor = System.Drawing.Color.White
        Me.lblTenki37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki37.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki37.Name = "lblTenki37"
        Me.lblTenki37.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki37.TabIndex = 345
        Me.lblTenki37.Text = "1234567890"
        Me.lblTenki37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblKosu10
        '
        Me.lblKosu10.BackColor = System.Drawing.Color.White
        Me.lblKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu10.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu10.Name = "lblKosu10"
        Me.lblKosu10.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu10.TabIndex = 81
        Me.lblKosu10.Text = "12345"
        Me.lblKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenki10
        '
        Me.lblTenki10.BackColor = System.Drawing.Color.White
        Me.lblTenki10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki10.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki10.Name = "lblTenki10"
        Me.lblTenki10.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki10.TabIndex = 318
        Me.lblTenki10.Text = "1234567890"
        Me.lblTenki10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblMYyyyMm13
        '
        Me.lblMYyyyMm13.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm13.Location = New System.Drawing.Point(725, 312)
        Me.lblMYyyyMm13.Name = "lblMYyyyMm13"
        Me.lblMYyyyMm13.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm13.TabIndex = 346
        Me.lblMYyyyMm13.Text = "2007/12"
        Me.lblMYyyyMm13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei13
        '
        Me.lblMUrkei13.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei13.Location = New System.Drawing.Point(910, 312)
        Me.lblMUrkei13.Name = "lblMUrkei13"
        Me.lblMUrkei13.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei13.TabIndex = 347
        Me.lblMUrkei13.Text = "12,345,678,901"
        Me.lblMUrkei13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu13
        '
        Me.lblMKosu13.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu13.Location = New System.Drawing.Point(846, 312)
        Me.lblMKosu13.Name = "lblMKosu13"
        Me.lblMKosu13.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu13.TabIndex = 348
        Me.lblMKosu13.Text = "345,678,901"
        Me.lblMKosu13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku4
        '
        Me.lblKyaku4.BackColor = System.Drawing.Color.White
        Me.lblKyaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku4.Location = New System.Drawing.Point(27, 3)
        Me.lblKyaku4.Name = "lblKyaku4"
        Me.lblKyaku4.Size = New System.Drawing.Size(74, 14)
        Me.lblKyaku4.TabIndex = 111
        Me.lblKyaku4.Text = "12345"
        Me.lblKyaku4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu4
        '
        Me.lblKosu4.BackColor = System.Drawing.Color.White
        Me.lblKosu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu4.Location = New System.Drawing.Point(50, 19)
        Me.lblKosu4.Name = "lblKosu4"
        Me.lblKosu4.Size = New System.Drawing.Size(51, 14)
        Me.lblKosu4.TabIndex = 112
        Me.lblKosu4.Text = "12345"
        Me.lblKosu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei4
        '
        Me.lblUrkei4.BackColor = System.Drawing.Color.White
        Me.lblUrkei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei4.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei4.Name = "lblUrkei4"
        Me.lblUrkei4.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei4.TabIndex = 113
        Me.lblUrkei4.Text = "12345"
        Me.lblUrkei4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori4
        '
        Me.lblSori4.BackColor = System.Drawing.Color.White
        Me.lblSori4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori4.Location = New System.Drawing.Point(15, 51)
        Me.lblSori4.Name = "lblSori4"
        Me.lblSori4.Size = New System.Drawing.Size(86, 14)
        Me.lblSori4.TabIndex = 114
        Me.lblSori4.Text = "123,123,123"
        Me.lblSori4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay4
        '
        Me.lblDay4.BackColor = System.Drawing.Color.White
        Me.lblDay4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay4.Location = New System.Drawing.Point(1, 1)
        Me.lblDay4.Name = "lblDay4"
        Me.lblDay4.Size = New System.Drawing.Size(28, 16)
        Me.lblDay4.TabIndex = 115
        Me.lblDay4.Text = "31"
        Me.lblDay4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTenki4
        '
        Me.lblTenki4.BackColor = System.Drawing.Color.White
        Me.lblTenki4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki4.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki4.Name = "lblTenki4"
        Me.lblTenki4.Size = New System.Drawing.Size(52, 14)
        Me.lblTenki4.TabIndex = 312
        Me.lblTenki4.Text = "1234567890"
        Me.lblTenki4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblMKyaku13)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku12)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku11)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku10)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku9)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku8)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku7)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku6)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku5)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku4)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku3)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku2)
        Me.GroupBox1.Controls.Add(Me.lblMKyaku1)
        Me.GroupBox1.Controls.Add(Me.pnlBox37)
        Me.GroupBox1.Controls.Add(Me.pnlBox36)
        Me.GroupBox1.Controls.Add(Me.pnlBox35)
        Me.GroupBox1.Controls.Add(Me.pnlBox34)
        Me.GroupBox1.Controls.Add(Me.pnlBox33)
        Me.GroupBox1.Controls.Add(Me.pnlBox32)
        Me.GroupBox1.Controls.Add(Me.pnlBox31)
        Me.GroupBox1.Controls.Add(Me.pnlBox30)
        Me.GroupBox1.Controls.Add(Me.pnlBox29)
        Me.GroupBox1.Controls.Add(Me.pnlBox28)
        Me.GroupBox1.Controls.Add(Me.pnlBox27)
        Me.GroupBox1.Controls.Add(Me.pnlBox26)
        Me.GroupBox1.Controls.Add(Me.pnlBox25)
        Me.GroupBox1.Controls.Add(Me.pnlBox24)
        Me.GroupBox1.Controls.Add(Me.pnlBox23)
        Me.GroupBox1.Controls.Add(Me.pnlBox22)
        Me.GroupBox1.Controls.Add(Me.pnlBox21)
        Me.GroupBox1.Controls.Add(Me.pnlBox20)
        Me.GroupBox1.Controls.Add(Me.pnlBox19)
        Me.GroupBox1.Controls.Add(Me.pnlBox18)
        Me.GroupBox1.Controls.Add(Me.pnlBox17)
        Me.GroupBox1.Controls.Add(Me.pnlBox16)
        Me.GroupBox1.Controls.Add(Me.pnlBox15)
        Me.GroupBox1.Controls.Add(Me.pnlBox14)
        Me.GroupBox1.Controls.Add(Me.pnlBox13)
        Me.GroupBox1.Controls.Add(Me.pnlBox12)
        Me.GroupBox1.Controls.Add(Me.pnlBox11)
        Me.GroupBox1.Controls.Add(Me.pnlBox10)
        Me.GroupBox1.Controls.Add(Me.pnlBox9)
        Me.GroupBox1.Controls.Add(Me.pnlBox8)
        Me.GroupBox1.Controls.Add(Me.pnlBox7)
        Me.GroupBox1.Controls.Add(Me.pnlBox6)
        Me.GroupBox1.Controls.Add(Me.pnlBox5)
        Me.GroupBox1.Controls.Add(Me.pnlBox3)
        Me.GroupBox1.Controls.Add(Me.pnlBox4)
        Me.GroupBox1.Controls.Add(Me.pnlBox2)
        Me.GroupBox1.Controls.Add(Me.pnlBox1)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblMKosu13)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei13)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm13)
        Me.GroupBox1.Controls.Add(Me.lblMKosu9)
        Me.GroupBox1.Controls.Add(Me.lblMKosu10)
        Me.GroupBox1.Controls.Add(Me.lblMKosu11)
        Me.GroupBox1.Controls.Add(Me.lblMKosu12)
        Me.GroupBox1.Controls.Add(Me.lblMKosu5)
        Me.GroupBox1.Controls.Add(Me.lblMKosu6)
        Me.GroupBox1.Controls.Add(Me.lblMKosu7)
        Me.GroupBox1.Controls.Add(Me.lblMKosu8)
        Me.GroupBox1.Controls.Add(Me.lblMKosu1)
        Me.GroupBox1.Controls.Add(Me.lblMKosu2)
        Me.GroupBox1.Controls.Add(Me.lblMKosu3)
        Me.GroupBox1.Controls.Add(Me.lblMKosu4)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei12)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm12)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei11)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm11)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei10)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm10)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei9)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm9)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei8)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm8)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei7)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm7)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei6)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm6)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei5)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm5)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei4)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm4)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei3)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm3)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei2)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm2)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei1)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblYoubi7)
        Me.GroupBox1.Controls.Add(Me.lblYoubi6)
        Me.GroupBox1.Controls.Add(Me.lblYoubi5)
        Me.GroupBox1.Controls.Add(Me.lblYoubi4)
        Me.GroupBox1.Controls.Add(Me.lblYoubi3)
        Me.GroupBox1.Controls.Add(Me.lblYoubi2)
        Me.GroupBox1.Controls.Add(Me.lblYoubi1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(4, 146)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1004, 473)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'lblMKyaku13
        '
        Me.lblMKyaku13.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku13.Location = New System.Drawing.Point(781, 312)
        Me.lblMKyaku13.Name = "lblMKyaku13"
        Me.lblMKyaku13.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku13.TabIndex = 362
        Me.lblMKyaku13.Text = "345,678,901"
        Me.lblMKyaku13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku12
        '
        Me.lblMKyaku12.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku12.Location = New System.Drawing.Point(781, 289)
        Me.lblMKyaku12.Name = "lblMKyaku12"
        Me.lblMKyaku12.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku12.TabIndex = 361
        Me.lblMKyaku12.Text = "345,678,901"
        Me.lblMKyaku12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku11
        '
        Me.lblMKyaku11.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku11.Location = New System.Drawing.Point(781, 266)
        Me.lblMKyaku11.Name = "lblMKyaku11"
        Me.lblMKyaku11.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku11.TabIndex = 360
        Me.lblMKyaku11.Text = "345,678,901"
        Me.lblMKyaku11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku10
        '
        Me.lblMKyaku10.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku10.Location = New System.Drawing.Point(781, 243)
        Me.lblMKyaku10.Name = "lblMKyaku10"
        Me.lblMKyaku10.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku10.TabIndex = 359
        Me.lblMKyaku10.Text = "345,678,901"
        Me.lblMKyaku10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku9
        '
        Me.lblMKyaku9.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku9.Location = New System.Drawing.Point(781, 220)
        Me.lblMKyaku9.Name = "lblMKyaku9"
        Me.lblMKyaku9.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku9.TabIndex = 358
        Me.lblMKyaku9.Text = "345,678,901"
        Me.lblMKyaku9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku8
        '
        Me.lblMKyaku8.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku8.Location = New System.Drawing.Point(781, 197)
        Me.lblMKyaku8.Name = "lblMKyaku8"
        Me.lblMKyaku8.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku8.TabIndex = 357
        Me.lblMKyaku8.Text = "345,678,901"
        Me.lblMKyaku8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku7
        '
        Me.lblMKyaku7.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku7.Location = New System.Drawing.Point(781, 174)
        Me.lblMKyaku7.Name = "lblMKyaku7"
        Me.lblMKyaku7.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku7.TabIndex = 356
        Me.lblMKyaku7.Text = "345,678,901"
        Me.lblMKyaku7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku6
        '
        Me.lblMKyaku6.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku6.Location = New System.Drawing.Point(781, 151)
        Me.lblMKyaku6.Name = "lblMKyaku6"
        Me.lblMKyaku6.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku6.TabIndex = 355
        Me.lblMKyaku6.Text = "345,678,901"
        Me.lblMKyaku6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku5
        '
        Me.lblMKyaku5.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku5.Location = New System.Drawing.Point(781, 128)
        Me.lblMKyaku5.Name = "lblMKyaku5"
        Me.lblMKyaku5.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku5.TabIndex = 354
        Me.lblMKyaku5.Text = "345,678,901"
        Me.lblMKyaku5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku4
        '
        Me.lblMKyaku4.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku4.Location = New System.Drawing.Point(781, 105)
        Me.lblMKyaku4.Name = "lblMKyaku4"
        Me.lblMKyaku4.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku4.TabIndex = 353
        Me.lblMKyaku4.Text = "345,678,901"
        Me.lblMKyaku4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku3
        '
        Me.lblMKyaku3.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku3.Location = New System.Drawing.Point(781, 82)
        Me.lblMKyaku3.Name = "lblMKyaku3"
        Me.lblMKyaku3.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku3.TabIndex = 352
        Me.lblMKyaku3.Text = "345,678,901"
        Me.lblMKyaku3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku2
        '
        Me.lblMKyaku2.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku2.Location = New System.Drawing.Point(781, 59)
        Me.lblMKyaku2.Name = "lblMKyaku2"
        Me.lblMKyaku2.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku2.TabIndex = 351
        Me.lblMKyaku2.Text = "345,678,901"
        Me.lblMKyaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKyaku1
        '
        Me.lblMKyaku1.BackColor = System.Drawing.Color.LightGray
        Me.lblMKyaku1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKyaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKyaku1.Location = New System.Drawing.Point(781, 36)
        Me.lblMKyaku1.Name = "lblMKyaku1"
        Me.lblMKyaku1.Size = New System.Drawing.Size(65, 23)
        Me.lblMKyaku1.TabIndex = 350
        Me.lblMKyaku1.Text = "345,678,901"
        Me.lblMKyaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(69, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 16)
        Me.Label1.TabIndex = 309
        Me.Label1.Text = "客数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlBox37
        '
        Me.pnlBox37.BackColor = System.Drawing.Color.White
        Me.pnlBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox37.Controls.Add(Me.lblSori37)
        Me.pnlBox37.Controls.Add(Me.lblKyaku37)
        Me.pnlBox37.Controls.Add(Me.lblKosu37)
        Me.pnlBox37.Controls.Add(Me.lblUrkei37)
        Me.pnlBox37.Controls.Add(Me.lblDay37)
        Me.pnlBox37.Controls.Add(Me.lblTenki37)
        Me.pnlBox37.Location = New System.Drawing.Point(106, 381)
        Me.pnlBox37.Name = "pnlBox37"
        Me.pnlBox37.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox37.TabIndex = 112
        '
        'pnlBox36
        '
        Me.pnlBox36.BackColor = System.Drawing.Color.White
        Me.pnlBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox36.Controls.Add(Me.lblSori36)
        Me.pnlBox36.Controls.Add(Me.lblKyaku36)
        Me.pnlBox36.Controls.Add(Me.lblKosu36)
        Me.pnlBox36.Controls.Add(Me.lblUrkei36)
        Me.pnlBox36.Controls.Add(Me.lblDay36)
        Me.pnlBox36.Controls.Add(Me.lblTenki36)
        Me.pnlBox36.Location = New System.Drawing.Point(3, 381)
        Me.pnlBox36.Name = "pnlBox36"
        Me.pnlBox36.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox36.TabIndex = 113
        '
        'pnlBox35
        '
        Me.pnlBox35.BackColor = System.Drawing.Color.White
        Me.pnlBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox35.Controls.Add(Me.lblSori35)
        Me.pnlBox35.Controls.Add(Me.lblKyaku35)
        Me.pnlBox35.Controls.Add(Me.lblKosu35)
        Me.pnlBox35.Controls.Add(Me.lblUrkei35)
        Me.pnlBox35.Controls.Add(Me.lblDay35)
        Me.pnlBox35.Controls.Add(Me.lblTenki35)
        Me.pnlBox35.Location = New System.Drawing.Point(621, 312)
        Me.pnlBox35.Name = "pnlBox35"
        Me.pnlBox35.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox35.TabIndex = 113
        '
        'pnlBox34
        '
        Me.pnlBox34.BackColor = System.Drawing.Color.White
        Me.pnlBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox34.Controls.Add(Me.lblSori34)
        Me.pnlBox34.Controls.Add(Me.lblKyaku34)
        Me.pnlBox34.Controls.Add(Me.lblKosu34)
        Me.pnlBox34.Controls.Add(Me.lblUrkei34)
        Me.pnlBox34.Controls.Add(Me.lblDay34)
        Me.pnlBox34.Controls.Add(Me.lblTenki34)
        Me.pnlBox34.Location = New System.Drawing.Point(518, 312)
        Me.pnlBox34.Name = "pnlBox34"
        Me.pnlBox34.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox34.TabIndex = 113
        '
        'pnlBox33
        '
        Me.pnlBox33.BackColor = System.Drawing.Color.White
        Me.pnlBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox33.Controls.Add(Me.lblSori33)
        Me.pnlBox33.Controls.Add(Me.lblKyaku33)
        Me.pnlBox33.Controls.Add(Me.lblKosu33)
        Me.pnlBox33.Controls.Add(Me.lblUrkei33)
        Me.pnlBox33.Controls.Add(Me.lblDay33)
        Me.pnlBox33.Controls.Add(Me.lblTenki33)
        Me.pnlBox33.Location = New System.Drawing.Point(415, 312)
        Me.pnlBox33.Name = "pnlBox33"
        Me.pnlBox33.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox33.TabIndex = 113
        '
        'pnlBox32
        '
        Me.pnlBox32.BackColor = System.Drawing.Color.White
        Me.pnlBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox32.Controls.Add(Me.lblSori32)
        Me.pnlBox32.Controls.Add(Me.lblKyaku32)
        Me.pnlBox32.Controls.Add(Me.lblKosu32)
        Me.pnlBox32.Controls.Add(Me.lblUrkei32)
        Me.pnlBox32.Controls.Add(Me.lblDay32)
        Me.pnlBox32.Controls.Add(Me.lblTenki32)
        Me.pnlBox32.Location = New System.Drawing.Point(312, 312)
        Me.pnlBox32.Name = "pnlBox32"
        Me.pnlBox32.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox32.TabIndex = 113
        '
        'pnlBox31
        '
        Me.pnlBox31.BackColor = System.Drawing.Color.White
        Me.pnlBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox31.Controls.Add(Me.lblSori31)
        Me.pnlBox31.Controls.Add(Me.lblKyaku31)
        Me.pnlBox31.Controls.Add(Me.lblKosu31)
        Me.pnlBox31.Controls.Add(Me.lblUrkei31)
        Me.pnlBox31.Controls.Add(Me.lblDay31)
        Me.pnlBox31.Controls.Add(Me.lblTenki31)
        Me.pnlBox31.Location = New System.Drawing.Point(209, 312)
        Me.pnlBox31.Name = "pnlBox31"
        Me.pnlBox31.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox31.TabIndex = 113
        '
        'pnlBox30
        '
        Me.pnlBox30.BackColor = System.Drawing.Color.White
        Me.pnlBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox30.Controls.Add(Me.lblSori30)
        Me.pnlBox30.Controls.Add(Me.lblKyaku30)
        Me.pnlBox30.Controls.Add(Me.lblKosu30)
        Me.pnlBox30.Controls.Add(Me.lblUrkei30)
        Me.pnlBox30.Controls.Add(Me.lblDay30)
        Me.pnlBox30.Controls.Add(Me.lblTenki30)
        Me.pnlBox30.Location = New System.Drawing.Point(106, 312)
        Me.pnlBox30.Name = "pnlBox30"
        Me.pnlBox30.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox30.TabIndex = 113
        '
        'pnlBox29
        '
        Me.pnlBox29.BackColor = System.Drawing.Color.White
        Me.pnlBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox29.Controls.Add(Me.lblSori29)
        Me.pnlBox29.Controls.Add(Me.lblKyaku29)
        Me.pnlBox29.Controls.Add(Me.lblKosu29)
        Me.pnlBox29.Controls.Add(Me.lblUrkei29)
        Me.pnlBox29.Controls.Add(Me.lblDay29)
        Me.pnlBox29.Controls.Add(Me.lblTenki29)
        Me.pnlBox29.Location = New System.Drawing.Point(3, 312)
        Me.pnlBox29.Name = "pnlBox29"
        Me.pnlBox29.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox29.TabIndex = 113
        '
        'pnlBox28
        '
        Me.pnlBox28.BackColor = System.Drawing.Color.White
        Me.pnlBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox28.Controls.Add(Me.lblSori28)
        Me.pnlBox28.Controls.Add(Me.lblKyaku28)
        Me.pnlBox28.Controls.Add(Me.lblKosu28)
        Me.pnlBox28.Controls.Add(Me.lblUrkei28)
        Me.pnlBox28.Controls.Add(Me.lblDay28)
        Me.pnlBox28.Controls.Add(Me.lblTenki28)
        Me.pnlBox28.Location = New System.Drawing.Point(621, 243)
        Me.pnlBox28.Name = "pnlBox28"
        Me.pnlBox28.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox28.TabIndex = 113
        '
        'pnlBox27
        '
        Me.pnlBox27.BackColor = System.Drawing.Color.White
        Me.pnlBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox27.Controls.Add(Me.lblSori27)
        Me.pnlBox27.Controls.Add(Me.lblKyaku27)
        Me.pnlBox27.Controls.Add(Me.lblKosu27)
        Me.pnlBox27.Controls.Add(Me.lblUrkei27)
        Me.pnlBox27.Controls.Add(Me.lblDay27)
        Me.pnlBox27.Controls.Add(Me.lblTenki27)
        Me.pnlBox27.Location = New System.Drawing.Point(518, 243)
        Me.pnlBox27.Name = "pnlBox27"
        Me.pnlBox27.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox27.TabIndex = 113
        '
        'pnlBox26
        '
        Me.pnlBox26.BackColor = System.Drawing.Color.White
        Me.pnlBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox26.Controls.Add(Me.lblSori26)
        Me.pnlBox26.Controls.Add(Me.lblKyaku26)
        Me.pnlBox26.Controls.Add(Me.lblKosu26)
        Me.pnlBox26.Controls.Add(Me.lblUrkei26)
        Me.pnlBox26.Controls.Add(Me.lblDay26)
        Me.pnlBox26.Controls.Add(Me.lblTenki26)
        Me.pnlBox26.Location = New System.Drawing.Point(415, 243)
        Me.pnlBox26.Name = "pnlBox26"
        Me.pnlBox26.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox26.TabIndex = 113
        '
        'pnlBox25
        '
        Me.pnlBox25.BackColor = System.Drawing.Color.White
        Me.pnlBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox25.Controls.Add(Me.lblKyaku25)
        Me.pnlBox25.Controls.Add(Me.lblKosu25)
        Me.pnlBox25.Controls.Add(Me.lblUrkei25)
        Me.pnlBox25.Controls.Add(Me.lblSori25)
        Me.pnlBox25.Controls.Add(Me.lblDay25)
        Me.pnlBox25.Controls.Add(Me.lblTenki25)
        Me.pnlBox25.Location = New System.Drawing.Point(312, 243)
        Me.pnlBox25.Name = "pnlBox25"
        Me.pnlBox25.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox25.TabIndex = 113
        '
        'pnlBox24
        '
        Me.pnlBox24.BackColor = System.Drawing.Color.White
        Me.pnlBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox24.Controls.Add(Me.lblKyaku24)
        Me.pnlBox24.Controls.Add(Me.lblKosu24)
        Me.pnlBox24.Controls.Add(Me.lblUrkei24)
        Me.pnlBox24.Controls.Add(Me.lblSori24)
        Me.pnlBox24.Controls.Add(Me.lblDay24)
        Me.pnlBox24.Controls.Add(Me.lblTenki24)
        Me.pnlBox24.Location = New System.Drawing.Point(209, 243)
        Me.pnlBox24.Name = "pnlBox24"
        Me.pnlBox24.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox24.TabIndex = 113
        '
        'pnlBox23
        '
        Me.pnlBox23.BackColor = System.Drawing.Color.White
        Me.pnlBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox23.Controls.Add(Me.lblSori23)
        Me.pnlBox23.Controls.Add(Me.lblKyaku23)
        Me.pnlBox23.Controls.Add(Me.lblKosu23)
        Me.pnlBox23.Controls.Add(Me.lblUrkei23)
        Me.pnlBox23.Controls.Add(Me.lblDay23)
        Me.pnlBox23.Controls.Add(Me.lblTenki23)
        Me.pnlBox23.Location = New System.Drawing.Point(106, 243)
        Me.pnlBox23.Name = "pnlBox23"
        Me.pnlBox23.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox23.TabIndex = 113
        '
        'pnlBox22
        '
        Me.pnlBox22.BackColor = System.Drawing.Color.White
        Me.pnlBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox22.Controls.Add(Me.lblSori22)
        Me.pnlBox22.Controls.Add(Me.lblKyaku22)
        Me.pnlBox22.Controls.Add(Me.lblKosu22)
        Me.pnlBox22.Controls.Add(Me.lblUrkei22)
        Me.pnlBox22.Controls.Add(Me.lblDay22)
        Me.pnlBox22.Controls.Add(Me.lblTenki22)
        Me.pnlBox22.Location = New System.Drawing.Point(3, 243)
        Me.pnlBox22.Name = "pnlBox22"
        Me.pnlBox22.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox22.TabIndex = 113
        '
        'pnlBox21
        '
        Me.pnlBox21.BackColor = System.Drawing.Color.White
        Me.pnlBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox21.Controls.Add(Me.lblSori21)
        Me.pnlBox21.Controls.Add(Me.lblKyaku21)
        Me.pnlBox21.Controls.Add(Me.lblKosu21)
        Me.pnlBox21.Controls.Add(Me.lblUrkei21)
        Me.pnlBox21.Controls.Add(Me.lblDay21)
        Me.pnlBox21.Controls.Add(Me.lblTenki21)
        Me.pnlBox21.Location = New System.Drawing.Point(621, 174)
        Me.pnlBox21.Name = "pnlBox21"
        Me.pnlBox21.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox21.TabIndex = 113
        '
        'pnlBox20
        '
        Me.pnlBox20.BackColor = System.Drawing.Color.White
        Me.pnlBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox20.Controls.Add(Me.lblSori20)
        Me.pnlBox20.Controls.Add(Me.lblKyaku20)
        Me.pnlBox20.Controls.Add(Me.lblKosu20)
        Me.pnlBox20.Controls.Add(Me.lblUrkei20)
        Me.pnlBox20.Controls.Add(Me.lblDay20)
        Me.pnlBox20.Controls.Add(Me.lblTenki20)
        Me.pnlBox20.Location = New System.Drawing.Point(518, 174)
        Me.pnlBox20.Name = "pnlBox20"
        Me.pnlBox20.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox20.TabIndex = 113
        '
        'pnlBox19
        '
        Me.pnlBox19.BackColor = System.Drawing.Color.White
        Me.pnlBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox19.Controls.Add(Me.lblSori19)
        Me.pnlBox19.Controls.Add(Me.lblKyaku19)
        Me.pnlBox19.Controls.Add(Me.lblKosu19)
        Me.pnlBox19.Controls.Add(Me.lblUrkei19)
        Me.pnlBox19.Controls.Add(Me.lblDay19)
        Me.pnlBox19.Controls.Add(Me.lblTenki19)
        Me.pnlBox19.Location = New System.Drawing.Point(415, 174)
        Me.pnlBox19.Name = "pnlBox19"
        Me.pnlBox19.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox19.TabIndex = 113
        '
        'pnlBox18
        '
        Me.pnlBox18.BackColor = System.Drawing.Color.White
        Me.pnlBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox18.Controls.Add(Me.lblSori18)
        Me.pnlBox18.Controls.Add(Me.lblKyaku18)
        Me.pnlBox18.Controls.Add(Me.lblKosu18)
        Me.pnlBox18.Controls.Add(Me.lblUrkei18)
        Me.pnlBox18.Controls.Add(Me.lblDay18)
        Me.pnlBox18.Controls.Add(Me.lblTenki18)
        Me.pnlBox18.Location = New System.Drawing.Point(312, 174)
        Me.pnlBox18.Name = "pnlBox18"
        Me.pnlBox18.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox18.TabIndex = 113
        '
        'pnlBox17
        '
        Me.pnlBox17.BackColor = System.Drawing.Color.White
        Me.pnlBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox17.Controls.Add(Me.lblSori17)
        Me.pnlBox17.Controls.Add(Me.lblKyaku17)
        Me.pnlBox17.Controls.Add(Me.lblUrkei17)
        Me.pnlBox17.Controls.Add(Me.lblDay17)
        Me.pnlBox17.Controls.Add(Me.lblTenki17)
        Me.pnlBox17.Controls.Add(Me.lblKosu17)
        Me.pnlBox17.Location = New System.Drawing.Point(209, 174)
        Me.pnlBox17.Name = "pnlBox17"
        Me.pnlBox17.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox17.TabIndex = 113
        '
        'pnlBox16
        '
        Me.pnlBox16.BackColor = System.Drawing.Color.White
        Me.pnlBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox16.Controls.Add(Me.lblSori16)
        Me.pnlBox16.Controls.Add(Me.lblKyaku16)
        Me.pnlBox16.Controls.Add(Me.lblKosu16)
        Me.pnlBox16.Controls.Add(Me.lblUrkei16)
        Me.pnlBox16.Controls.Add(Me.lblDay16)
        Me.pnlBox16.Controls.Add(Me.lblTenki16)
        Me.pnlBox16.Location = New System.Drawing.Point(106, 174)
        Me.pnlBox16.Name = "pnlBox16"
        Me.pnlBox16.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox16.TabIndex = 113
        '
        'pnlBox15
        '
        Me.pnlBox15.BackColor = System.Drawing.Color.White
        Me.pnlBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox15.Controls.Add(Me.lblSori15)
        Me.pnlBox15.Controls.Add(Me.lblKyaku15)
        Me.pnlBox15.Controls.Add(Me.lblKosu15)
        Me.pnlBox15.Controls.Add(Me.lblUrkei15)
        Me.pnlBox15.Controls.Add(Me.lblDay15)
        Me.pnlBox15.Controls.Add(Me.lblTenki15)
        Me.pnlBox15.Location = New System.Drawing.Point(3, 174)
        Me.pnlBox15.Name = "pnlBox15"
        Me.pnlBox15.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox15.TabIndex = 113
        '
        'pnlBox14
        '
        Me.pnlBox14.BackColor = System.Drawing.Color.White
        Me.pnlBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox14.Controls.Add(Me.lblSori14)
        Me.pnlBox14.Controls.Add(Me.lblKyaku14)
        Me.pnlBox14.Controls.Add(Me.lblKosu14)
        Me.pnlBox14.Controls.Add(Me.lblUrkei14)
        Me.pnlBox14.Controls.Add(Me.lblDay14)
        Me.pnlBox14.Controls.Add(Me.lblTenki14)
        Me.pnlBox14.Location = New System.Drawing.Point(621, 105)
        Me.pnlBox14.Name = "pnlBox14"
        Me.pnlBox14.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox14.TabIndex = 113
        '
        'pnlBox13
        '
        Me.pnlBox13.BackColor = System.Drawing.Color.White
        Me.pnlBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox13.Controls.Add(Me.lblSori13)
        Me.pnlBox13.Controls.Add(Me.lblKyaku13)
        Me.pnlBox13.Controls.Add(Me.lblKosu13)
        Me.pnlBox13.Controls.Add(Me.lblUrkei13)
        Me.pnlBox13.Controls.Add(Me.lblDay13)
        Me.pnlBox13.Controls.Add(Me.lblTenki13)
        Me.pnlBox13.Location = New System.Drawing.Point(518, 105)
        Me.pnlBox13.Name = "pnlBox13"
        Me.pnlBox13.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox13.TabIndex = 113
        '
        'pnlBox12
        '
        Me.pnlBox12.BackColor = System.Drawing.Color.White
        Me.pnlBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox12.Controls.Add(Me.lblSori12)
        Me.pnlBox12.Controls.Add(Me.lblKyaku12)
        Me.pnlBox12.Controls.Add(Me.lblKosu12)
        Me.pnlBox12.Controls.Add(Me.lblUrkei12)
        Me.pnlBox12.Controls.Add(Me.lblDay12)
        Me.pnlBox12.Controls.Add(Me.lblTenki12)
        Me.pnlBox12.Location = New System.Drawing.Point(415, 105)
        Me.pnlBox12.Name = "pnlBox12"
        Me.pnlBox12.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox12.TabIndex = 113
        '
        'pnlBox11
        '
        Me.pnlBox11.BackColor = System.Drawing.Color.White
        Me.pnlBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox11.Controls.Add(Me.lblSori11)
        Me.pnlBox11.Controls.Add(Me.lblKyaku11)
        Me.pnlBox11.Controls.Add(Me.lblKosu11)
        Me.pnlBox11.Controls.Add(Me.lblUrkei11)
        Me.pnlBox11.Controls.Add(Me.lblDay11)
        Me.pnlBox11.Controls.Add(Me.lblTenki11)
        Me.pnlBox11.Location = New System.Drawing.Point(312, 105)
        Me.pnlBox11.Name = "pnlBox11"
        Me.pnlBox11.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox11.TabIndex = 113
        '
        'pnlBox10
        '
        Me.pnlBox10.BackColor = System.Drawing.Color.White
        Me.pnlBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox10.Controls.Add(Me.lblSori10)
        Me.pnlBox10.Controls.Add(Me.lblKyaku10)
        Me.pnlBox10.Controls.Add(Me.lblUrkei10)
        Me.pnlBox10.Controls.Add(Me.lblDay10)
        Me.pnlBox10.Controls.Add(Me.lblKosu10)
        Me.pnlBox10.Controls.Add(Me.lblTenki10)
        Me.pnlBox10.Location = New System.Drawing.Point(209, 105)
        Me.pnlBox10.Name = "pnlBox10"
        Me.pnlBox10.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox10.TabIndex = 113
        '
        'pnlBox9
        '
        Me.pnlBox9.BackColor = System.Drawing.Color.White
        Me.pnlBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox9.Controls.Add(Me.lblSori9)
        Me.pnlBox9.Controls.Add(Me.lblKyaku9)
        Me.pnlBox9.Controls.Add(Me.lblKosu9)
        Me.pnlBox9.Controls.Add(Me.lblUrkei9)
        Me.pnlBox9.Controls.Add(Me.lblDay9)
        Me.pnlBox9.Controls.Add(Me.lblTenki9)
        Me.pnlBox9.Location = New System.Drawing.Point(106, 105)
        Me.pnlBox9.Name = "pnlBox9"
        Me.pnlBox9.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox9.TabIndex = 113
        '
        'pnlBox8
        '
        Me.pnlBox8.BackColor = System.Drawing.Color.White
        Me.pnlBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox8.Controls.Add(Me.lblSori8)
        Me.pnlBox8.Controls.Add(Me.lblKyaku8)
        Me.pnlBox8.Controls.Add(Me.lblKosu8)
        Me.pnlBox8.Controls.Add(Me.lblUrkei8)
        Me.pnlBox8.Controls.Add(Me.lblDay8)
        Me.pnlBox8.Controls.Add(Me.lblTenki8)
        Me.pnlBox8.Location = New System.Drawing.Point(3, 105)
        Me.pnlBox8.Name = "pnlBox8"
        Me.pnlBox8.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox8.TabIndex = 113
        '
        'pnlBox7
        '
        Me.pnlBox7.BackColor = System.Drawing.Color.White
        Me.pnlBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox7.Controls.Add(Me.lblSori7)
        Me.pnlBox7.Controls.Add(Me.lblKosu7)
        Me.pnlBox7.Controls.Add(Me.lblUrkei7)
        Me.pnlBox7.Controls.Add(Me.lblDay7)
        Me.pnlBox7.Controls.Add(Me.lblTenki7)
        Me.pnlBox7.Controls.Add(Me.lblKyaku7)
        Me.pnlBox7.Location = New System.Drawing.Point(621, 36)
        Me.pnlBox7.Name = "pnlBox7"
        Me.pnlBox7.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox7.TabIndex = 113
        '
        'pnlBox6
        '
        Me.pnlBox6.BackColor = System.Drawing.Color.White
    End Sub

End Class
