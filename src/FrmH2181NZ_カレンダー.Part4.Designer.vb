Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(473, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 259
        Me.Label6.Text = "前年売上金額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(473, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "前年粗利額"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku_MZ
        '
        Me.lblKyaku_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblKyaku_MZ.Location = New System.Drawing.Point(581, 3)
        Me.lblKyaku_MZ.Name = "lblKyaku_MZ"
        Me.lblKyaku_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_MZ.TabIndex = 261
        Me.lblKyaku_MZ.Text = "12345"
        Me.lblKyaku_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_MZ
        '
        Me.lblKosu_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblKosu_MZ.Location = New System.Drawing.Point(581, 19)
        Me.lblKosu_MZ.Name = "lblKosu_MZ"
        Me.lblKosu_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_MZ.TabIndex = 262
        Me.lblKosu_MZ.Text = "12345"
        Me.lblKosu_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_MZ
        '
        Me.lblUrkei_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblUrkei_MZ.Location = New System.Drawing.Point(581, 35)
        Me.lblUrkei_MZ.Name = "lblUrkei_MZ"
        Me.lblUrkei_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_MZ.TabIndex = 263
        Me.lblUrkei_MZ.Text = "12345"
        Me.lblUrkei_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori_MZ
        '
        Me.lblSori_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblSori_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblSori_MZ.Location = New System.Drawing.Point(581, 51)
        Me.lblSori_MZ.Name = "lblSori_MZ"
        Me.lblSori_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_MZ.TabIndex = 264
        Me.lblSori_MZ.Text = "123,123,123"
        Me.lblSori_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(725, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(271, 24)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "月次売上データー"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMYyyyMm1
        '
        Me.lblMYyyyMm1.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm1.Location = New System.Drawing.Point(725, 36)
        Me.lblMYyyyMm1.Name = "lblMYyyyMm1"
        Me.lblMYyyyMm1.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm1.TabIndex = 269
        Me.lblMYyyyMm1.Text = "2007/12"
        Me.lblMYyyyMm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei1
        '
        Me.lblMUrkei1.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei1.Location = New System.Drawing.Point(910, 36)
        Me.lblMUrkei1.Name = "lblMUrkei1"
        Me.lblMUrkei1.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei1.TabIndex = 270
        Me.lblMUrkei1.Text = "12,345,678,901"
        Me.lblMUrkei1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm2
        '
        Me.lblMYyyyMm2.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm2.Location = New System.Drawing.Point(725, 59)
        Me.lblMYyyyMm2.Name = "lblMYyyyMm2"
        Me.lblMYyyyMm2.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm2.TabIndex = 271
        Me.lblMYyyyMm2.Text = "2007/12"
        Me.lblMYyyyMm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei2
        '
        Me.lblMUrkei2.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei2.Location = New System.Drawing.Point(910, 59)
        Me.lblMUrkei2.Name = "lblMUrkei2"
        Me.lblMUrkei2.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei2.TabIndex = 272
        Me.lblMUrkei2.Text = "12,345,678,901"
        Me.lblMUrkei2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm3
        '
        Me.lblMYyyyMm3.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm3.Location = New System.Drawing.Point(725, 82)
        Me.lblMYyyyMm3.Name = "lblMYyyyMm3"
        Me.lblMYyyyMm3.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm3.TabIndex = 273
        Me.lblMYyyyMm3.Text = "2007/12"
        Me.lblMYyyyMm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei3
        '
        Me.lblMUrkei3.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei3.Location = New System.Drawing.Point(910, 82)
        Me.lblMUrkei3.Name = "lblMUrkei3"
        Me.lblMUrkei3.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei3.TabIndex = 274
        Me.lblMUrkei3.Text = "12,345,678,901"
        Me.lblMUrkei3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm4
        '
        Me.lblMYyyyMm4.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm4.Location = New System.Drawing.Point(725, 105)
        Me.lblMYyyyMm4.Name = "lblMYyyyMm4"
        Me.lblMYyyyMm4.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm4.TabIndex = 275
        Me.lblMYyyyMm4.Text = "2007/12"
        Me.lblMYyyyMm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei4
        '
        Me.lblMUrkei4.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei4.Location = New System.Drawing.Point(910, 105)
        Me.lblMUrkei4.Name = "lblMUrkei4"
        Me.lblMUrkei4.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei4.TabIndex = 276
        Me.lblMUrkei4.Text = "12,345,678,901"
        Me.lblMUrkei4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm5
        '
        Me.lblMYyyyMm5.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm5.Location = New System.Drawing.Point(725, 128)
        Me.lblMYyyyMm5.Name = "lblMYyyyMm5"
        Me.lblMYyyyMm5.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm5.TabIndex = 277
        Me.lblMYyyyMm5.Text = "2007/12"
        Me.lblMYyyyMm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei5
        '
        Me.lblMUrkei5.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei5.Location = New System.Drawing.Point(910, 128)
        Me.lblMUrkei5.Name = "lblMUrkei5"
        Me.lblMUrkei5.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei5.TabIndex = 278
        Me.lblMUrkei5.Text = "12,345,678,901"
        Me.lblMUrkei5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm6
        '
        Me.lblMYyyyMm6.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm6.Location = New System.Drawing.Point(725, 151)
        Me.lblMYyyyMm6.Name = "lblMYyyyMm6"
        Me.lblMYyyyMm6.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm6.TabIndex = 279
        Me.lblMYyyyMm6.Text = "2007/12"
        Me.lblMYyyyMm6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei6
        '
        Me.lblMUrkei6.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei6.Location = New System.Drawing.Point(910, 151)
        Me.lblMUrkei6.Name = "lblMUrkei6"
        Me.lblMUrkei6.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei6.TabIndex = 280
        Me.lblMUrkei6.Text = "12,345,678,901"
        Me.lblMUrkei6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm7
        '
        Me.lblMYyyyMm7.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm7.Location = New System.Drawing.Point(725, 174)
        Me.lblMYyyyMm7.Name = "lblMYyyyMm7"
        Me.lblMYyyyMm7.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm7.TabIndex = 281
        Me.lblMYyyyMm7.Text = "2007/12"
        Me.lblMYyyyMm7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei7
        '
        Me.lblMUrkei7.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei7.Location = New System.Drawing.Point(910, 174)
        Me.lblMUrkei7.Name = "lblMUrkei7"
        Me.lblMUrkei7.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei7.TabIndex = 282
        Me.lblMUrkei7.Text = "12,345,678,901"
        Me.lblMUrkei7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm8
        '
        Me.lblMYyyyMm8.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm8.Location = New System.Drawing.Point(725, 197)
        Me.lblMYyyyMm8.Name = "lblMYyyyMm8"
        Me.lblMYyyyMm8.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm8.TabIndex = 283
        Me.lblMYyyyMm8.Text = "2007/12"
        Me.lblMYyyyMm8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei8
        '
        Me.lblMUrkei8.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei8.Location = New System.Drawing.Point(910, 197)
        Me.lblMUrkei8.Name = "lblMUrkei8"
        Me.lblMUrkei8.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei8.TabIndex = 284
        Me.lblMUrkei8.Text = "12,345,678,901"
        Me.lblMUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm9
        '
        Me.lblMYyyyMm9.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm9.Location = New System.Drawing.Point(725, 220)
        Me.lblMYyyyMm9.Name = "lblMYyyyMm9"
        Me.lblMYyyyMm9.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm9.TabIndex = 285
        Me.lblMYyyyMm9.Text = "2007/12"
        Me.lblMYyyyMm9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei9
        '
        Me.lblMUrkei9.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei9.Location = New System.Drawing.Point(910, 220)
        Me.lblMUrkei9.Name = "lblMUrkei9"
        Me.lblMUrkei9.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei9.TabIndex = 286
        Me.lblMUrkei9.Text = "12,345,678,901"
        Me.lblMUrkei9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm10
        '
        Me.lblMYyyyMm10.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm10.Location = New System.Drawing.Point(725, 243)
        Me.lblMYyyyMm10.Name = "lblMYyyyMm10"
        Me.lblMYyyyMm10.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm10.TabIndex = 287
        Me.lblMYyyyMm10.Text = "2007/12"
        Me.lblMYyyyMm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei10
        '
        Me.lblMUrkei10.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei10.Location = New System.Drawing.Point(910, 243)
        Me.lblMUrkei10.Name = "lblMUrkei10"
        Me.lblMUrkei10.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei10.TabIndex = 288
        Me.lblMUrkei10.Text = "12,345,678,901"
        Me.lblMUrkei10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm11
        '
        Me.lblMYyyyMm11.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm11.Location = New System.Drawing.Point(725, 266)
        Me.lblMYyyyMm11.Name = "lblMYyyyMm11"
        Me.lblMYyyyMm11.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm11.TabIndex = 289
        Me.lblMYyyyMm11.Text = "2007/12"
        Me.lblMYyyyMm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei11
        '
        Me.lblMUrkei11.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei11.Location = New System.Drawing.Point(910, 266)
        Me.lblMUrkei11.Name = "lblMUrkei11"
        Me.lblMUrkei11.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei11.TabIndex = 290
        Me.lblMUrkei11.Text = "12,345,678,901"
        Me.lblMUrkei11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm12
        '
        Me.lblMYyyyMm12.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm12.Location = New System.Drawing.Point(725, 289)
        Me.lblMYyyyMm12.Name = "lblMYyyyMm12"
        Me.lblMYyyyMm12.Size = New System.Drawing.Size(60, 23)
        Me.lblMYyyyMm12.TabIndex = 291
        Me.lblMYyyyMm12.Text = "2007/12"
        Me.lblMYyyyMm12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei12
        '
        Me.lblMUrkei12.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei12.Location = New System.Drawing.Point(910, 289)
        Me.lblMUrkei12.Name = "lblMUrkei12"
        Me.lblMUrkei12.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei12.TabIndex = 292
        Me.lblMUrkei12.Text = "12,345,678,901"
        Me.lblMUrkei12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu4
        '
        Me.lblMKosu4.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu4.Location = New System.Drawing.Point(846, 105)
        Me.lblMKosu4.Name = "lblMKosu4"
        Me.lblMKosu4.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu4.TabIndex = 293
        Me.lblMKosu4.Text = "345,678,901"
        Me.lblMKosu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu3
        '
        Me.lblMKosu3.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu3.Location = New System.Drawing.Point(846, 82)
        Me.lblMKosu3.Name = "lblMKosu3"
        Me.lblMKosu3.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu3.TabIndex = 294
        Me.lblMKosu3.Text = "345,678,901"
        Me.lblMKosu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu2
        '
        Me.lblMKosu2.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu2.Location = New System.Drawing.Point(846, 59)
        Me.lblMKosu2.Name = "lblMKosu2"
        Me.lblMKosu2.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu2.TabIndex = 295
        Me.lblMKosu2.Text = "345,678,901"
        Me.lblMKosu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu1
        '
        Me.lblMKosu1.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu1.Location = New System.Drawing.Point(846, 36)
        Me.lblMKosu1.Name = "lblMKosu1"
        Me.lblMKosu1.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu1.TabIndex = 296
        Me.lblMKosu1.Text = "345,678,901"
        Me.lblMKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu8
        '
        Me.lblMKosu8.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu8.Location = New System.Drawing.Point(846, 197)
        Me.lblMKosu8.Name = "lblMKosu8"
        Me.lblMKosu8.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu8.TabIndex = 297
        Me.lblMKosu8.Text = "345,678,901"
        Me.lblMKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu7
        '
        Me.lblMKosu7.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu7.Location = New System.Drawing.Point(846, 174)
        Me.lblMKosu7.Name = "lblMKosu7"
        Me.lblMKosu7.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu7.TabIndex = 298
        Me.lblMKosu7.Text = "345,678,901"
        Me.lblMKosu7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu6
        '
        Me.lblMKosu6.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu6.Location = New System.Drawing.Point(846, 151)
        Me.lblMKosu6.Name = "lblMKosu6"
        Me.lblMKosu6.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu6.TabIndex = 299
        Me.lblMKosu6.Text = "345,678,901"
        Me.lblMKosu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu5
        '
        Me.lblMKosu5.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu5.Location = New System.Drawing.Point(846, 128)
        Me.lblMKosu5.Name = "lblMKosu5"
        Me.lblMKosu5.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu5.TabIndex = 300
        Me.lblMKosu5.Text = "345,678,901"
        Me.lblMKosu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu12
        '
        Me.lblMKosu12.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu12.Location = New System.Drawing.Point(846, 289)
        Me.lblMKosu12.Name = "lblMKosu12"
        Me.lblMKosu12.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu12.TabIndex = 301
        Me.lblMKosu12.Text = "345,678,901"
        Me.lblMKosu12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu11
        '
        Me.lblMKosu11.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu11.Location = New System.Drawing.Point(846, 266)
        Me.lblMKosu11.Name = "lblMKosu11"
        Me.lblMKosu11.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu11.TabIndex = 302
        Me.lblMKosu11.Text = "345,678,901"
        Me.lblMKosu11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu10
        '
        Me.lblMKosu10.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu10.Location = New System.Drawing.Point(846, 243)
        Me.lblMKosu10.Name = "lblMKosu10"
        Me.lblMKosu10.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu10.TabIndex = 303
        Me.lblMKosu10.Text = "345,678,901"
        Me.lblMKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu9
        '
        Me.lblMKosu9.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu9.Location = New System.Drawing.Point(846, 220)
        Me.lblMKosu9.Name = "lblMKosu9"
        Me.lblMKosu9.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu9.TabIndex = 304
        Me.lblMKosu9.Text = "345,678,901"
        Me.lblMKosu9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Green
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 306
        Me.Label4.Text = "年/月"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Green
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(119, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 16)
        Me.Label9.TabIndex = 307
        Me.Label9.Text = "売上数量"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Green
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(200, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "売上金額"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu1
        '
        Me.lblKosu1.BackColor = System.Drawing.Color.White
        Me.lblKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu1.Location = New System.Drawing.Point(47, 19)
        Me.lblKosu1.Name = "lblKosu1"
        Me.lblKosu1.Size = New System.Drawing.Size(52, 14)
        Me.lblKosu1.TabIndex = 2
        Me.lblKosu1.Text = "12345"
        Me.lblKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenki1
        '
        Me.lblTenki1.BackColor = System.Drawing.Color.White
        Me.lblTenki1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki1.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki1.Name = "lblTenki1"
        Me.lblTenki1.Size = New System.Drawing.Size(53, 14)
        Me.lblTenki1.TabIndex = 309
        Me.lblTenki1.Text = "1234567890"
        Me.lblTenki1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki2
        '
        Me.lblTenki2.BackColor = System.Drawing.Color.White
        Me.lblTenki2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki2.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki2.Name = "lblTenki2"
        Me.lblTenki2.Size = New System.Drawing.Size(53, 14)
        Me.lblTenki2.TabIndex = 310
        Me.lblTenki2.Text = "1234567890"
        Me.lblTenki2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki3
        '
        Me.lblTenki3.BackColor = System.Drawing.Color.White
        Me.lblTenki3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki3.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki3.Name = "lblTenki3"
        Me.lblTenki3.Size = New System.Drawing.Size(53, 14)
        Me.lblTenki3.TabIndex = 311
        Me.lblTenki3.Text = "1234567890"
        Me.lblTenki3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki5
        '
        Me.lblTenki5.BackColor = System.Drawing.Color.White
        Me.lblTenki5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki5.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki5.Name = "lblTenki5"
        Me.lblTenki5.Size = New System.Drawing.Size(54, 14)
        Me.lblTenki5.TabIndex = 313
        Me.lblTenki5.Text = "1234567890"
        Me.lblTenki5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki6
        '
        Me.lblTenki6.BackColor = System.Drawing.Color.White
        Me.lblTenki6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki6.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki6.Name = "lblTenki6"
        Me.lblTenki6.Size = New System.Drawing.Size(55, 14)
        Me.lblTenki6.TabIndex = 314
        Me.lblTenki6.Text = "1234567890"
        Me.lblTenki6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki7
        '
        Me.lblTenki7.BackColor = System.Drawing.Color.White
        Me.lblTenki7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki7.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki7.Name = "lblTenki7"
        Me.lblTenki7.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki7.TabIndex = 315
        Me.lblTenki7.Text = "1234567890"
        Me.lblTenki7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki8
        '
        Me.lblTenki8.BackColor = System.Drawing.Color.White
        Me.lblTenki8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki8.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki8.Name = "lblTenki8"
        Me.lblTenki8.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki8.TabIndex = 316
        Me.lblTenki8.Text = "1234567890"
        Me.lblTenki8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki9
        '
        Me.lblTenki9.BackColor = System.Drawing.Color.White
        Me.lblTenki9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki9.Location = New System.Drawing.Point(0, 22)
        Me.lblTenki9.Name = "lblTenki9"
        Me.lblTenki9.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki9.TabIndex = 317
        Me.lblTenki9.Text = "1234567890"
        Me.lblTenki9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki11
        '
        Me.lblTenki11.BackColor = System.Drawing.Color.White
        Me.lblTenki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki11.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki11.Name = "lblTenki11"
        Me.lblTenki11.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki11.TabIndex = 319
        Me.lblTenki11.Text = "1234567890"
        Me.lblTenki11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki12
        '
        Me.lblTenki12.BackColor = System.Drawing.Color.White
        Me.lblTenki12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki12.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki12.Name = "lblTenki12"
        Me.lblTenki12.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki12.TabIndex = 320
        Me.lblTenki12.Text = "1234567890"
        Me.lblTenki12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki13
        '
        Me.lblTenki13.BackColor = System.Drawing.Color.White
        Me.lblTenki13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki13.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki13.Name = "lblTenki13"
        Me.lblTenki13.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki13.TabIndex = 321
        Me.lblTenki13.Text = "1234567890"
        Me.lblTenki13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki14
        '
        Me.lblTenki14.BackColor = System.Drawing.Color.White
        Me.lblTenki14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki14.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki14.Name = "lblTenki14"
        Me.lblTenki14.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki14.TabIndex = 322
        Me.lblTenki14.Text = "1234567890"
        Me.lblTenki14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki15
        '
        Me.lblTenki15.BackColor = System.Drawing.Color.White
        Me.lblTenki15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki15.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki15.Name = "lblTenki15"
        Me.lblTenki15.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki15.TabIndex = 323
        Me.lblTenki15.Text = "1234567890"
        Me.lblTenki15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki16
        '
        Me.lblTenki16.BackColor = System.Drawing.Color.White
        Me.lblTenki16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki16.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki16.Name = "lblTenki16"
        Me.lblTenki16.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki16.TabIndex = 324
        Me.lblTenki16.Text = "1234567890"
        Me.lblTenki16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki17
        '
        Me.lblTenki17.BackColor = System.Drawing.Color.White
        Me.lblTenki17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki17.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki17.Name = "lblTenki17"
        Me.lblTenki17.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki17.TabIndex = 325
        Me.lblTenki17.Text = "1234567890"
        Me.lblTenki17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblKosu17
        '
        Me.lblKosu17.BackColor = System.Drawing.Color.White
        Me.lblKosu17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu17.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu17.Name = "lblKosu17"
        Me.lblKosu17.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu17.TabIndex = 87
        Me.lblKosu17.Text = "1234567890"
        Me.lblKosu17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenki18
        '
        Me.lblTenki18.BackColor = System.Drawing.Color.White
        Me.lblTenki18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki18.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki18.Name = "lblTenki18"
        Me.lblTenki18.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki18.TabIndex = 326
        Me.lblTenki18.Text = "1234567890"
        Me.lblTenki18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki19
        '
        Me.lblTenki19.BackColor = System.Drawing.Color.White
        Me.lblTenki19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki19.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki19.Name = "lblTenki19"
        Me.lblTenki19.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki19.TabIndex = 327
        Me.lblTenki19.Text = "1234567890"
        Me.lblTenki19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki20
        '
        Me.lblTenki20.BackColor = System.Drawing.Color.White
        Me.lblTenki20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki20.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki20.Name = "lblTenki20"
        Me.lblTenki20.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki20.TabIndex = 328
        Me.lblTenki20.Text = "1234567890"
        Me.lblTenki20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki21
        '
        Me.lblTenki21.BackColor = System.Drawing.Color.White
        Me.lblTenki21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki21.Location = New System.Drawing.Point(0, 21)
        Me.lblTenki21.Name = "lblTenki21"
        Me.lblTenki21.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki21.TabIndex = 329
        Me.lblTenki21.Text = "1234567890"
        Me.lblTenki21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki22
        '
        Me.lblTenki22.BackColor = System.Drawing.Color.White
        Me.lblTenki22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki22.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki22.Name = "lblTenki22"
        Me.lblTenki22.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki22.TabIndex = 330
        Me.lblTenki22.Text = "1234567890"
        Me.lblTenki22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki23
        '
        Me.lblTenki23.BackColor = System.Drawing.Color.White
        Me.lblTenki23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki23.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki23.Name = "lblTenki23"
        Me.lblTenki23.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki23.TabIndex = 331
        Me.lblTenki23.Text = "1234567890"
        Me.lblTenki23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki24
        '
        Me.lblTenki24.BackColor = System.Drawing.Color.White
        Me.lblTenki24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki24.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki24.Name = "lblTenki24"
        Me.lblTenki24.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki24.TabIndex = 332
        Me.lblTenki24.Text = "1234567890"
        Me.lblTenki24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki25
        '
        Me.lblTenki25.BackColor = System.Drawing.Color.White
        Me.lblTenki25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki25.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki25.Name = "lblTenki25"
        Me.lblTenki25.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki25.TabIndex = 333
        Me.lblTenki25.Text = "1234567890"
        Me.lblTenki25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki26
        '
        Me.lblTenki26.BackColor = System.Drawing.Color.White
        Me.lblTenki26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki26.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki26.Name = "lblTenki26"
        Me.lblTenki26.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki26.TabIndex = 334
        Me.lblTenki26.Text = "1234567890"
        Me.lblTenki26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki27
        '
        Me.lblTenki27.BackColor = System.Drawing.Color.White
        Me.lblTenki27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki27.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki27.Name = "lblTenki27"
        Me.lblTenki27.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki27.TabIndex = 335
        Me.lblTenki27.Text = "1234567890"
        Me.lblTenki27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki28
        '
        Me.lblTenki28.BackColor = System.Drawing.Color.White
        Me.lblTenki28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki28.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki28.Name = "lblTenki28"
        Me.lblTenki28.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki28.TabIndex = 336
        Me.lblTenki28.Text = "1234567890"
        Me.lblTenki28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki29
        '
        Me.lblTenki29.BackColor = System.Drawing.Color.White
        Me.lblTenki29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki29.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki29.Name = "lblTenki29"
        Me.lblTenki29.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki29.TabIndex = 337
        Me.lblTenki29.Text = "1234567890"
        Me.lblTenki29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki30
        '
        Me.lblTenki30.BackColor = System.Drawing.Color.White
        Me.lblTenki30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki30.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki30.Name = "lblTenki30"
        Me.lblTenki30.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki30.TabIndex = 338
        Me.lblTenki30.Text = "1234567890"
        Me.lblTenki30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki31
        '
        Me.lblTenki31.BackColor = System.Drawing.Color.White
        Me.lblTenki31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki31.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki31.Name = "lblTenki31"
        Me.lblTenki31.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki31.TabIndex = 339
        Me.lblTenki31.Text = "1234567890"
        Me.lblTenki31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki32
        '
        Me.lblTenki32.BackColor = System.Drawing.Color.White
        Me.lblTenki32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki32.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki32.Name = "lblTenki32"
        Me.lblTenki32.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki32.TabIndex = 340
        Me.lblTenki32.Text = "1234567890"
        Me.lblTenki32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki33
        '
        Me.lblTenki33.BackColor = System.Drawing.Color.White
        Me.lblTenki33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki33.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki33.Name = "lblTenki33"
        Me.lblTenki33.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki33.TabIndex = 341
        Me.lblTenki33.Text = "1234567890"
        Me.lblTenki33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki34
        '
        Me.lblTenki34.BackColor = System.Drawing.Color.White
        Me.lblTenki34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki34.Location = New System.Drawing.Point(0, 19)
        Me.lblTenki34.Name = "lblTenki34"
        Me.lblTenki34.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki34.TabIndex = 342
        Me.lblTenki34.Text = "1234567890"
        Me.lblTenki34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki35
        '
        Me.lblTenki35.BackColor = System.Drawing.Color.White
        Me.lblTenki35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
