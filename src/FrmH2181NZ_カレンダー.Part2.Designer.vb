Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblKyaku36
        '
        Me.lblKyaku36.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku36.TabIndex = 31
        Me.lblKyaku36.Text = "12345"
        Me.lblKyaku36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu36
        '
        Me.lblKosu36.BackColor = System.Drawing.Color.White
        Me.lblKosu36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu36.Location = New System.Drawing.Point(54, 19)
        Me.lblKosu36.Name = "lblKosu36"
        Me.lblKosu36.Size = New System.Drawing.Size(47, 14)
        Me.lblKosu36.TabIndex = 32
        Me.lblKosu36.Text = "12345"
        Me.lblKosu36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei36
        '
        Me.lblUrkei36.BackColor = System.Drawing.Color.White
        Me.lblUrkei36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei36.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei36.Name = "lblUrkei36"
        Me.lblUrkei36.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei36.TabIndex = 33
        Me.lblUrkei36.Text = "12345"
        Me.lblUrkei36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori36
        '
        Me.lblSori36.BackColor = System.Drawing.Color.White
        Me.lblSori36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori36.Location = New System.Drawing.Point(17, 51)
        Me.lblSori36.Name = "lblSori36"
        Me.lblSori36.Size = New System.Drawing.Size(84, 14)
        Me.lblSori36.TabIndex = 34
        Me.lblSori36.Text = "123,123,123"
        Me.lblSori36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay36
        '
        Me.lblDay36.BackColor = System.Drawing.Color.White
        Me.lblDay36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay36.Location = New System.Drawing.Point(1, 3)
        Me.lblDay36.Name = "lblDay36"
        Me.lblDay36.Size = New System.Drawing.Size(28, 16)
        Me.lblDay36.TabIndex = 35
        Me.lblDay36.Text = "31"
        Me.lblDay36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYoubi1
        '
        Me.lblYoubi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi1.Location = New System.Drawing.Point(3, 12)
        Me.lblYoubi1.Name = "lblYoubi1"
        Me.lblYoubi1.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi1.TabIndex = 22
        Me.lblYoubi1.Text = "日曜日"
        Me.lblYoubi1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku2
        '
        Me.lblKyaku2.BackColor = System.Drawing.Color.White
        Me.lblKyaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku2.Location = New System.Drawing.Point(36, 1)
        Me.lblKyaku2.Name = "lblKyaku2"
        Me.lblKyaku2.Size = New System.Drawing.Size(65, 16)
        Me.lblKyaku2.TabIndex = 37
        Me.lblKyaku2.Text = "12345"
        Me.lblKyaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu2
        '
        Me.lblKosu2.BackColor = System.Drawing.Color.White
        Me.lblKosu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu2.Location = New System.Drawing.Point(49, 19)
        Me.lblKosu2.Name = "lblKosu2"
        Me.lblKosu2.Size = New System.Drawing.Size(52, 14)
        Me.lblKosu2.TabIndex = 38
        Me.lblKosu2.Text = "12345"
        Me.lblKosu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei2
        '
        Me.lblUrkei2.BackColor = System.Drawing.Color.White
        Me.lblUrkei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei2.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei2.Name = "lblUrkei2"
        Me.lblUrkei2.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei2.TabIndex = 39
        Me.lblUrkei2.Text = "12345"
        Me.lblUrkei2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori2
        '
        Me.lblSori2.BackColor = System.Drawing.Color.White
        Me.lblSori2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori2.Location = New System.Drawing.Point(15, 51)
        Me.lblSori2.Name = "lblSori2"
        Me.lblSori2.Size = New System.Drawing.Size(86, 14)
        Me.lblSori2.TabIndex = 40
        Me.lblSori2.Text = "123,123,123"
        Me.lblSori2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay2
        '
        Me.lblDay2.BackColor = System.Drawing.Color.White
        Me.lblDay2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay2.Location = New System.Drawing.Point(1, 1)
        Me.lblDay2.Name = "lblDay2"
        Me.lblDay2.Size = New System.Drawing.Size(29, 16)
        Me.lblDay2.TabIndex = 41
        Me.lblDay2.Text = "31"
        Me.lblDay2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku9
        '
        Me.lblKyaku9.BackColor = System.Drawing.Color.White
        Me.lblKyaku9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku9.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku9.Name = "lblKyaku9"
        Me.lblKyaku9.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku9.TabIndex = 43
        Me.lblKyaku9.Text = "12345"
        Me.lblKyaku9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu9
        '
        Me.lblKosu9.BackColor = System.Drawing.Color.White
        Me.lblKosu9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu9.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu9.Name = "lblKosu9"
        Me.lblKosu9.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu9.TabIndex = 44
        Me.lblKosu9.Text = "12345"
        Me.lblKosu9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei9
        '
        Me.lblUrkei9.BackColor = System.Drawing.Color.White
        Me.lblUrkei9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei9.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei9.Name = "lblUrkei9"
        Me.lblUrkei9.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei9.TabIndex = 45
        Me.lblUrkei9.Text = "12345"
        Me.lblUrkei9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori9
        '
        Me.lblSori9.BackColor = System.Drawing.Color.White
        Me.lblSori9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori9.Location = New System.Drawing.Point(17, 51)
        Me.lblSori9.Name = "lblSori9"
        Me.lblSori9.Size = New System.Drawing.Size(84, 14)
        Me.lblSori9.TabIndex = 46
        Me.lblSori9.Text = "123,123,123"
        Me.lblSori9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay9
        '
        Me.lblDay9.BackColor = System.Drawing.Color.White
        Me.lblDay9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay9.Location = New System.Drawing.Point(1, 3)
        Me.lblDay9.Name = "lblDay9"
        Me.lblDay9.Size = New System.Drawing.Size(28, 16)
        Me.lblDay9.TabIndex = 47
        Me.lblDay9.Text = "31"
        Me.lblDay9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku16
        '
        Me.lblKyaku16.BackColor = System.Drawing.Color.White
        Me.lblKyaku16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku16.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku16.Name = "lblKyaku16"
        Me.lblKyaku16.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku16.TabIndex = 49
        Me.lblKyaku16.Text = "12345"
        Me.lblKyaku16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu16
        '
        Me.lblKosu16.BackColor = System.Drawing.Color.White
        Me.lblKosu16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu16.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu16.Name = "lblKosu16"
        Me.lblKosu16.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu16.TabIndex = 50
        Me.lblKosu16.Text = "12345"
        Me.lblKosu16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei16
        '
        Me.lblUrkei16.BackColor = System.Drawing.Color.White
        Me.lblUrkei16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei16.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei16.Name = "lblUrkei16"
        Me.lblUrkei16.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei16.TabIndex = 51
        Me.lblUrkei16.Text = "12345"
        Me.lblUrkei16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori16
        '
        Me.lblSori16.BackColor = System.Drawing.Color.White
        Me.lblSori16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori16.Location = New System.Drawing.Point(17, 51)
        Me.lblSori16.Name = "lblSori16"
        Me.lblSori16.Size = New System.Drawing.Size(84, 14)
        Me.lblSori16.TabIndex = 52
        Me.lblSori16.Text = "123,123,123"
        Me.lblSori16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay16
        '
        Me.lblDay16.BackColor = System.Drawing.Color.White
        Me.lblDay16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay16.Location = New System.Drawing.Point(1, 3)
        Me.lblDay16.Name = "lblDay16"
        Me.lblDay16.Size = New System.Drawing.Size(28, 16)
        Me.lblDay16.TabIndex = 53
        Me.lblDay16.Text = "31"
        Me.lblDay16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku23
        '
        Me.lblKyaku23.BackColor = System.Drawing.Color.White
        Me.lblKyaku23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku23.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku23.Name = "lblKyaku23"
        Me.lblKyaku23.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku23.TabIndex = 55
        Me.lblKyaku23.Text = "12345"
        Me.lblKyaku23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu23
        '
        Me.lblKosu23.BackColor = System.Drawing.Color.White
        Me.lblKosu23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu23.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu23.Name = "lblKosu23"
        Me.lblKosu23.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu23.TabIndex = 56
        Me.lblKosu23.Text = "12345"
        Me.lblKosu23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei23
        '
        Me.lblUrkei23.BackColor = System.Drawing.Color.White
        Me.lblUrkei23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei23.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei23.Name = "lblUrkei23"
        Me.lblUrkei23.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei23.TabIndex = 57
        Me.lblUrkei23.Text = "12345"
        Me.lblUrkei23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori23
        '
        Me.lblSori23.BackColor = System.Drawing.Color.White
        Me.lblSori23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori23.Location = New System.Drawing.Point(17, 51)
        Me.lblSori23.Name = "lblSori23"
        Me.lblSori23.Size = New System.Drawing.Size(84, 14)
        Me.lblSori23.TabIndex = 59
        Me.lblSori23.Text = "123,123,123"
        Me.lblSori23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay23
        '
        Me.lblDay23.BackColor = System.Drawing.Color.White
        Me.lblDay23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay23.Location = New System.Drawing.Point(1, 3)
        Me.lblDay23.Name = "lblDay23"
        Me.lblDay23.Size = New System.Drawing.Size(28, 16)
        Me.lblDay23.TabIndex = 60
        Me.lblDay23.Text = "31"
        Me.lblDay23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku30
        '
        Me.lblKyaku30.BackColor = System.Drawing.Color.White
        Me.lblKyaku30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku30.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku30.Name = "lblKyaku30"
        Me.lblKyaku30.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku30.TabIndex = 62
        Me.lblKyaku30.Text = "12345"
        Me.lblKyaku30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu30
        '
        Me.lblKosu30.BackColor = System.Drawing.Color.White
        Me.lblKosu30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu30.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu30.Name = "lblKosu30"
        Me.lblKosu30.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu30.TabIndex = 63
        Me.lblKosu30.Text = "12345"
        Me.lblKosu30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei30
        '
        Me.lblUrkei30.BackColor = System.Drawing.Color.White
        Me.lblUrkei30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei30.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei30.Name = "lblUrkei30"
        Me.lblUrkei30.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei30.TabIndex = 64
        Me.lblUrkei30.Text = "12345"
        Me.lblUrkei30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori30
        '
        Me.lblSori30.BackColor = System.Drawing.Color.White
        Me.lblSori30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori30.Location = New System.Drawing.Point(17, 51)
        Me.lblSori30.Name = "lblSori30"
        Me.lblSori30.Size = New System.Drawing.Size(84, 14)
        Me.lblSori30.TabIndex = 65
        Me.lblSori30.Text = "123,123,123"
        Me.lblSori30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay30
        '
        Me.lblDay30.BackColor = System.Drawing.Color.White
        Me.lblDay30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay30.Location = New System.Drawing.Point(1, 3)
        Me.lblDay30.Name = "lblDay30"
        Me.lblDay30.Size = New System.Drawing.Size(28, 16)
        Me.lblDay30.TabIndex = 66
        Me.lblDay30.Text = "31"
        Me.lblDay30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku37
        '
        Me.lblKyaku37.BackColor = System.Drawing.Color.White
        Me.lblKyaku37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku37.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku37.Name = "lblKyaku37"
        Me.lblKyaku37.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku37.TabIndex = 68
        Me.lblKyaku37.Text = "12345"
        Me.lblKyaku37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu37
        '
        Me.lblKosu37.BackColor = System.Drawing.Color.White
        Me.lblKosu37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu37.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu37.Name = "lblKosu37"
        Me.lblKosu37.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu37.TabIndex = 69
        Me.lblKosu37.Text = "12345"
        Me.lblKosu37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei37
        '
        Me.lblUrkei37.BackColor = System.Drawing.Color.White
        Me.lblUrkei37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei37.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei37.Name = "lblUrkei37"
        Me.lblUrkei37.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei37.TabIndex = 70
        Me.lblUrkei37.Text = "12345"
        Me.lblUrkei37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori37
        '
        Me.lblSori37.BackColor = System.Drawing.Color.White
        Me.lblSori37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori37.Location = New System.Drawing.Point(17, 51)
        Me.lblSori37.Name = "lblSori37"
        Me.lblSori37.Size = New System.Drawing.Size(84, 14)
        Me.lblSori37.TabIndex = 71
        Me.lblSori37.Text = "123,123,123"
        Me.lblSori37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay37
        '
        Me.lblDay37.BackColor = System.Drawing.Color.White
        Me.lblDay37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay37.Location = New System.Drawing.Point(1, 3)
        Me.lblDay37.Name = "lblDay37"
        Me.lblDay37.Size = New System.Drawing.Size(28, 16)
        Me.lblDay37.TabIndex = 72
        Me.lblDay37.Text = "31"
        Me.lblDay37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYoubi2
        '
        Me.lblYoubi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi2.Location = New System.Drawing.Point(106, 12)
        Me.lblYoubi2.Name = "lblYoubi2"
        Me.lblYoubi2.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi2.TabIndex = 58
        Me.lblYoubi2.Text = "日曜日"
        Me.lblYoubi2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku3
        '
        Me.lblKyaku3.BackColor = System.Drawing.Color.White
        Me.lblKyaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku3.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku3.Name = "lblKyaku3"
        Me.lblKyaku3.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku3.TabIndex = 74
        Me.lblKyaku3.Text = "12345"
        Me.lblKyaku3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu3
        '
        Me.lblKosu3.BackColor = System.Drawing.Color.White
        Me.lblKosu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu3.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu3.Name = "lblKosu3"
        Me.lblKosu3.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu3.TabIndex = 75
        Me.lblKosu3.Text = "12345"
        Me.lblKosu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei3
        '
        Me.lblUrkei3.BackColor = System.Drawing.Color.White
        Me.lblUrkei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei3.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei3.Name = "lblUrkei3"
        Me.lblUrkei3.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei3.TabIndex = 76
        Me.lblUrkei3.Text = "12345"
        Me.lblUrkei3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori3
        '
        Me.lblSori3.BackColor = System.Drawing.Color.White
        Me.lblSori3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori3.Location = New System.Drawing.Point(15, 51)
        Me.lblSori3.Name = "lblSori3"
        Me.lblSori3.Size = New System.Drawing.Size(86, 14)
        Me.lblSori3.TabIndex = 77
        Me.lblSori3.Text = "123,123,123"
        Me.lblSori3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay3
        '
        Me.lblDay3.BackColor = System.Drawing.Color.White
        Me.lblDay3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay3.Location = New System.Drawing.Point(1, 1)
        Me.lblDay3.Name = "lblDay3"
        Me.lblDay3.Size = New System.Drawing.Size(28, 16)
        Me.lblDay3.TabIndex = 78
        Me.lblDay3.Text = "31"
        Me.lblDay3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku10
        '
        Me.lblKyaku10.BackColor = System.Drawing.Color.White
        Me.lblKyaku10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku10.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku10.Name = "lblKyaku10"
        Me.lblKyaku10.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku10.TabIndex = 80
        Me.lblKyaku10.Text = "12345"
        Me.lblKyaku10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei10
        '
        Me.lblUrkei10.BackColor = System.Drawing.Color.White
        Me.lblUrkei10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei10.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei10.Name = "lblUrkei10"
        Me.lblUrkei10.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei10.TabIndex = 82
        Me.lblUrkei10.Text = "12345"
        Me.lblUrkei10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori10
        '
        Me.lblSori10.BackColor = System.Drawing.Color.White
        Me.lblSori10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori10.Location = New System.Drawing.Point(17, 51)
        Me.lblSori10.Name = "lblSori10"
        Me.lblSori10.Size = New System.Drawing.Size(84, 14)
        Me.lblSori10.TabIndex = 83
        Me.lblSori10.Text = "123,123,123"
        Me.lblSori10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.White
        Me.lblDay10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay10.Location = New System.Drawing.Point(1, 3)
        Me.lblDay10.Name = "lblDay10"
        Me.lblDay10.Size = New System.Drawing.Size(28, 16)
        Me.lblDay10.TabIndex = 84
        Me.lblDay10.Text = "31"
        Me.lblDay10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku17
        '
        Me.lblKyaku17.BackColor = System.Drawing.Color.White
        Me.lblKyaku17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku17.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku17.Name = "lblKyaku17"
        Me.lblKyaku17.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku17.TabIndex = 86
        Me.lblKyaku17.Text = "12345"
        Me.lblKyaku17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei17
        '
        Me.lblUrkei17.BackColor = System.Drawing.Color.White
        Me.lblUrkei17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei17.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei17.Name = "lblUrkei17"
        Me.lblUrkei17.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei17.TabIndex = 88
        Me.lblUrkei17.Text = "12345"
        Me.lblUrkei17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori17
        '
        Me.lblSori17.BackColor = System.Drawing.Color.White
        Me.lblSori17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori17.Location = New System.Drawing.Point(17, 51)
        Me.lblSori17.Name = "lblSori17"
        Me.lblSori17.Size = New System.Drawing.Size(84, 14)
        Me.lblSori17.TabIndex = 89
        Me.lblSori17.Text = "123,123,123"
        Me.lblSori17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay17
        '
        Me.lblDay17.BackColor = System.Drawing.Color.White
        Me.lblDay17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay17.Location = New System.Drawing.Point(1, 3)
        Me.lblDay17.Name = "lblDay17"
        Me.lblDay17.Size = New System.Drawing.Size(28, 16)
        Me.lblDay17.TabIndex = 90
        Me.lblDay17.Text = "31"
        Me.lblDay17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku24
        '
        Me.lblKyaku24.BackColor = System.Drawing.Color.White
        Me.lblKyaku24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku24.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku24.Name = "lblKyaku24"
        Me.lblKyaku24.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku24.TabIndex = 92
        Me.lblKyaku24.Text = "12345"
        Me.lblKyaku24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu24
        '
        Me.lblKosu24.BackColor = System.Drawing.Color.White
        Me.lblKosu24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu24.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu24.Name = "lblKosu24"
        Me.lblKosu24.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu24.TabIndex = 93
        Me.lblKosu24.Text = "12345"
        Me.lblKosu24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei24
        '
        Me.lblUrkei24.BackColor = System.Drawing.Color.White
        Me.lblUrkei24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei24.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei24.Name = "lblUrkei24"
        Me.lblUrkei24.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei24.TabIndex = 94
        Me.lblUrkei24.Text = "12345"
        Me.lblUrkei24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori24
        '
        Me.lblSori24.BackColor = System.Drawing.Color.White
        Me.lblSori24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori24.Location = New System.Drawing.Point(17, 51)
        Me.lblSori24.Name = "lblSori24"
        Me.lblSori24.Size = New System.Drawing.Size(84, 14)
        Me.lblSori24.TabIndex = 96
        Me.lblSori24.Text = "123,123,123"
        Me.lblSori24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay24
        '
        Me.lblDay24.BackColor = System.Drawing.Color.White
        Me.lblDay24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay24.Location = New System.Drawing.Point(1, 3)
        Me.lblDay24.Name = "lblDay24"
        Me.lblDay24.Size = New System.Drawing.Size(28, 16)
        Me.lblDay24.TabIndex = 97
        Me.lblDay24.Text = "31"
        Me.lblDay24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku31
        '
        Me.lblKyaku31.BackColor = System.Drawing.Color.White
        Me.lblKyaku31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku31.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku31.Name = "lblKyaku31"
        Me.lblKyaku31.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku31.TabIndex = 99
        Me.lblKyaku31.Text = "12345"
        Me.lblKyaku31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu31
        '
        Me.lblKosu31.BackColor = System.Drawing.Color.White
        Me.lblKosu31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu31.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu31.Name = "lblKosu31"
        Me.lblKosu31.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu31.TabIndex = 100
        Me.lblKosu31.Text = "12345"
        Me.lblKosu31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei31
        '
        Me.lblUrkei31.BackColor = System.Drawing.Color.White
        Me.lblUrkei31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei31.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei31.Name = "lblUrkei31"
        Me.lblUrkei31.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei31.TabIndex = 101
        Me.lblUrkei31.Text = "12345"
        Me.lblUrkei31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori31
        '
        Me.lblSori31.BackColor = System.Drawing.Color.White
        Me.lblSori31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori31.Location = New System.Drawing.Point(17, 51)
        Me.lblSori31.Name = "lblSori31"
        Me.lblSori31.Size = New System.Drawing.Size(84, 14)
        Me.lblSori31.TabIndex = 102
        Me.lblSori31.Text = "123,123,123"
        Me.lblSori31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay31
        '
        Me.lblDay31.BackColor = System.Drawing.Color.White
        Me.lblDay31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay31.Location = New System.Drawing.Point(1, 3)
        Me.lblDay31.Name = "lblDay31"
        Me.lblDay31.Size = New System.Drawing.Size(28, 16)
        Me.lblDay31.TabIndex = 103
        Me.lblDay31.Text = "31"
        Me.lblDay31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Green
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(18, 49)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(84, 16)
        Me.Label114.TabIndex = 108
        Me.Label114.Text = "粗利額"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi3
        '
        Me.lblYoubi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi3.Location = New System.Drawing.Point(209, 12)
        Me.lblYoubi3.Name = "lblYoubi3"
        Me.lblYoubi3.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi3.TabIndex = 95
        Me.lblYoubi3.Text = "日曜日"
        Me.lblYoubi3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku11
        '
        Me.lblKyaku11.BackColor = System.Drawing.Color.White
        Me.lblKyaku11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku11.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku11.Name = "lblKyaku11"
        Me.lblKyaku11.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku11.TabIndex = 117
        Me.lblKyaku11.Text = "12345"
        Me.lblKyaku11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu11
        '
        Me.lblKosu11.BackColor = System.Drawing.Color.White
        Me.lblKosu11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu11.Location = New System.Drawing.Point(54, 19)
        Me.lblKosu11.Name = "lblKosu11"
        Me.lblKosu11.Size = New System.Drawing.Size(47, 14)
        Me.lblKosu11.TabIndex = 118
        Me.lblKosu11.Text = "12345"
        Me.lblKosu11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei11
        '
        Me.lblUrkei11.BackColor = System.Drawing.Color.White
        Me.lblUrkei11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei11.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei11.Name = "lblUrkei11"
        Me.lblUrkei11.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei11.TabIndex = 119
        Me.lblUrkei11.Text = "12345"
        Me.lblUrkei11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori11
        '
        Me.lblSori11.BackColor = System.Drawing.Color.White
        Me.lblSori11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori11.Location = New System.Drawing.Point(17, 51)
        Me.lblSori11.Name = "lblSori11"
        Me.lblSori11.Size = New System.Drawing.Size(84, 14)
        Me.lblSori11.TabIndex = 120
        Me.lblSori11.Text = "123,123,123"
        Me.lblSori11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay11
        '
        Me.lblDay11.BackColor = System.Drawing.Color.White
        Me.lblDay11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay11.Location = New System.Drawing.Point(1, 3)
        Me.lblDay11.Name = "lblDay11"
        Me.lblDay11.Size = New System.Drawing.Size(28, 16)
        Me.lblDay11.TabIndex = 121
        Me.lblDay11.Text = "31"
        Me.lblDay11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku18
        '
        Me.lblKyaku18.BackColor = System.Drawing.Color.White
        Me.lblKyaku18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku18.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku18.Name = "lblKyaku18"
        Me.lblKyaku18.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku18.TabIndex = 123
        Me.lblKyaku18.Text = "12345"
        Me.lblKyaku18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu18
        '
        Me.lblKosu18.BackColor = System.Drawing.Color.White
        Me.lblKosu18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu18.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu18.Name = "lblKosu18"
        Me.lblKosu18.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu18.TabIndex = 124
        Me.lblKosu18.Text = "12345"
        Me.lblKosu18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei18
        '
        Me.lblUrkei18.BackColor = System.Drawing.Color.White
        Me.lblUrkei18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei18.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei18.Name = "lblUrkei18"
        Me.lblUrkei18.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei18.TabIndex = 125
        Me.lblUrkei18.Text = "12345"
        Me.lblUrkei18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori18
        '
        Me.lblSori18.BackColor = System.Drawing.Color.White
        Me.lblSori18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori18.Location = New System.Drawing.Point(17, 51)
        Me.lblSori18.Name = "lblSori18"
        Me.lblSori18.Size = New System.Drawing.Size(84, 14)
        Me.lblSori18.TabIndex = 126
        Me.lblSori18.Text = "123,123,123"
        Me.lblSori18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay18
        '
        Me.lblDay18.BackColor = System.Drawing.Color.White
        Me.lblDay18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay18.Location = New System.Drawing.Point(1, 3)
        Me.lblDay18.Name = "lblDay18"
        Me.lblDay18.Size = New System.Drawing.Size(28, 16)
        Me.lblDay18.TabIndex = 127
        Me.lblDay18.Text = "31"
        Me.lblDay18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku25
        '
        Me.lblKyaku25.BackColor = System.Drawing.Color.White
        Me.lblKyaku25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku25.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku25.Name = "lblKyaku25"
        Me.lblKyaku25.Size = New System.Drawing.Size(66, 15)
        Me.lblKyaku25.TabIndex = 129
        Me.lblKyaku25.Text = "12345"
        Me.lblKyaku25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu25
        '
        Me.lblKosu25.BackColor = System.Drawing.Color.White
        Me.lblKosu25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu25.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu25.Name = "lblKosu25"
        Me.lblKosu25.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu25.TabIndex = 130
        Me.lblKosu25.Text = "12345"
        Me.lblKosu25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei25
        '
        Me.lblUrkei25.BackColor = System.Drawing.Color.White
        Me.lblUrkei25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei25.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei25.Name = "lblUrkei25"
        Me.lblUrkei25.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei25.TabIndex = 131
        Me.lblUrkei25.Text = "12345"
        Me.lblUrkei25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori25
        '
        Me.lblSori25.BackColor = System.Drawing.Color.White
        Me.lblSori25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori25.Location = New System.Drawing.Point(17, 51)
        Me.lblSori25.Name = "lblSori25"
        Me.lblSori25.Size = New System.Drawing.Size(84, 14)
        Me.lblSori25.TabIndex = 133
        Me.lblSori25.Text = "123,123,123"
        Me.lblSori25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay25
        '
        Me.lblDay25.BackColor = System.Drawing.Color.White
        Me.lblDay25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay25.Location = New System.Drawing.Point(1, 3)
        Me.lblDay25.Name = "lblDay25"
        Me.lblDay25.Size = New System.Drawing.Size(28, 16)
        Me.lblDay25.TabIndex = 134
        Me.lblDay25.Text = "31"
        Me.lblDay25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku32
        '
        Me.lblKyaku32.BackColor = System.Drawing.Color.White
        Me.lblKyaku32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku32.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku32.Name = "lblKyaku32"
        Me.lblKyaku32.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku32.TabIndex = 136
        Me.lblKyaku32.Text = "12345"
        Me.lblKyaku32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu32
        '
        Me.lblKosu32.BackColor = System.Drawing.Color.White
        Me.lblKosu32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu32.Location = New System.Drawing.Point(54, 19)
        Me.lblKosu32.Name = "lblKosu32"
        Me.lblKosu32.Size = New System.Drawing.Size(47, 14)
        Me.lblKosu32.TabIndex = 137
        Me.lblKosu32.Text = "12345"
        Me.lblKosu32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei32
        '
        Me.lblUrkei32.BackColor = System.Drawing.Color.White
        Me.lblUrkei32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei32.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei32.Name = "lblUrkei32"
        Me.lblUrkei32.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei32.TabIndex = 138
        Me.lblUrkei32.Text = "12345"
        Me.lblUrkei32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori32
        '
        Me.lblSori32.BackColor = System.Drawing.Color.White
        Me.lblSori32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori32.Location = New System.Drawing.Point(17, 51)
        Me.lblSori32.Name = "lblSori32"
        Me.lblSori32.Size = New System.Drawing.Size(84, 14)
        Me.lblSori32.TabIndex = 139
        Me.lblSori32.Text = "123,123,123"
        Me.lblSori32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay32
        '
        Me.lblDay32.BackColor = System.Drawing.Color.White
        Me.lblDay32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay32.Location = New System.Drawing.Point(1, 3)
        Me.lblDay32.Name = "lblDay32"
        Me.lblDay32.Size = New System.Drawing.Size(28, 16)
        Me.lblDay32.TabIndex = 140
        Me.lblDay32.Text = "31"
        Me.lblDay32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Silver
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(21, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(84, 16)
        Me.Label80.TabIndex = 142
        Me.Label80.Text = "平均客数"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Silver
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(21, 19)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(84, 16)
        Me.Label79.TabIndex = 143
        Me.Label79.Text = "平均数量"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Silver
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(21, 35)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 16)
        Me.Label78.TabIndex = 144
        Me.Label78.Text = "平均売上金額"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(21, 51)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 16)
        Me.Label77.TabIndex = 145
        Me.Label77.Text = "平均粗利額"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi4
        '
        Me.lblYoubi4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi4.Location = New System.Drawing.Point(312, 12)
        Me.lblYoubi4.Name = "lblYoubi4"
        Me.lblYoubi4.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi4.TabIndex = 132
        Me.lblYoubi4.Text = "日曜日"
        Me.lblYoubi4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku5
        '
        Me.lblKyaku5.BackColor = System.Drawing.Color.White
        Me.lblKyaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku5.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku5.Name = "lblKyaku5"
        Me.lblKyaku5.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku5.TabIndex = 148
        Me.lblKyaku5.Text = "12345"
        Me.lblKyaku5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu5
        '
        Me.lblKosu5.BackColor = System.Drawing.Color.White
        Me.lblKosu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu5.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu5.Name = "lblKosu5"
        Me.lblKosu5.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu5.TabIndex = 149
        Me.lblKosu5.Text = "12345"
        Me.lblKosu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei5
        '
        Me.lblUrkei5.BackColor = System.Drawing.Color.White
        Me.lblUrkei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei5.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei5.Name = "lblUrkei5"
        Me.lblUrkei5.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei5.TabIndex = 150
        Me.lblUrkei5.Text = "12345"
        Me.lblUrkei5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori5
        '
        Me.lblSori5.BackColor = System.Drawing.Color.White
    End Sub

End Class
