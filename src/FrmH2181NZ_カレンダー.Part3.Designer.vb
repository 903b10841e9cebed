Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblSori5
        '
        Me.lblSori5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori5.Location = New System.Drawing.Point(15, 51)
        Me.lblSori5.Name = "lblSori5"
        Me.lblSori5.Size = New System.Drawing.Size(86, 14)
        Me.lblSori5.TabIndex = 151
        Me.lblSori5.Text = "123,123,123"
        Me.lblSori5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay5
        '
        Me.lblDay5.BackColor = System.Drawing.Color.White
        Me.lblDay5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay5.Location = New System.Drawing.Point(1, 1)
        Me.lblDay5.Name = "lblDay5"
        Me.lblDay5.Size = New System.Drawing.Size(28, 16)
        Me.lblDay5.TabIndex = 152
        Me.lblDay5.Text = "31"
        Me.lblDay5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku12
        '
        Me.lblKyaku12.BackColor = System.Drawing.Color.White
        Me.lblKyaku12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku12.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku12.Name = "lblKyaku12"
        Me.lblKyaku12.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku12.TabIndex = 154
        Me.lblKyaku12.Text = "12345"
        Me.lblKyaku12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu12
        '
        Me.lblKosu12.BackColor = System.Drawing.Color.White
        Me.lblKosu12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu12.Location = New System.Drawing.Point(54, 19)
        Me.lblKosu12.Name = "lblKosu12"
        Me.lblKosu12.Size = New System.Drawing.Size(47, 14)
        Me.lblKosu12.TabIndex = 155
        Me.lblKosu12.Text = "12,345"
        Me.lblKosu12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei12
        '
        Me.lblUrkei12.BackColor = System.Drawing.Color.White
        Me.lblUrkei12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei12.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei12.Name = "lblUrkei12"
        Me.lblUrkei12.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei12.TabIndex = 156
        Me.lblUrkei12.Text = "12345"
        Me.lblUrkei12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori12
        '
        Me.lblSori12.BackColor = System.Drawing.Color.White
        Me.lblSori12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori12.Location = New System.Drawing.Point(17, 51)
        Me.lblSori12.Name = "lblSori12"
        Me.lblSori12.Size = New System.Drawing.Size(84, 14)
        Me.lblSori12.TabIndex = 157
        Me.lblSori12.Text = "123,123,123"
        Me.lblSori12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay12
        '
        Me.lblDay12.BackColor = System.Drawing.Color.White
        Me.lblDay12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay12.Location = New System.Drawing.Point(1, 3)
        Me.lblDay12.Name = "lblDay12"
        Me.lblDay12.Size = New System.Drawing.Size(28, 16)
        Me.lblDay12.TabIndex = 158
        Me.lblDay12.Text = "31"
        Me.lblDay12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku19
        '
        Me.lblKyaku19.BackColor = System.Drawing.Color.White
        Me.lblKyaku19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku19.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku19.Name = "lblKyaku19"
        Me.lblKyaku19.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku19.TabIndex = 160
        Me.lblKyaku19.Text = "12345"
        Me.lblKyaku19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu19
        '
        Me.lblKosu19.BackColor = System.Drawing.Color.White
        Me.lblKosu19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu19.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu19.Name = "lblKosu19"
        Me.lblKosu19.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu19.TabIndex = 161
        Me.lblKosu19.Text = "12345"
        Me.lblKosu19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei19
        '
        Me.lblUrkei19.BackColor = System.Drawing.Color.White
        Me.lblUrkei19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei19.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei19.Name = "lblUrkei19"
        Me.lblUrkei19.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei19.TabIndex = 162
        Me.lblUrkei19.Text = "12345"
        Me.lblUrkei19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori19
        '
        Me.lblSori19.BackColor = System.Drawing.Color.White
        Me.lblSori19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori19.Location = New System.Drawing.Point(17, 51)
        Me.lblSori19.Name = "lblSori19"
        Me.lblSori19.Size = New System.Drawing.Size(84, 14)
        Me.lblSori19.TabIndex = 163
        Me.lblSori19.Text = "123,123,123"
        Me.lblSori19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay19
        '
        Me.lblDay19.BackColor = System.Drawing.Color.White
        Me.lblDay19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay19.Location = New System.Drawing.Point(1, 3)
        Me.lblDay19.Name = "lblDay19"
        Me.lblDay19.Size = New System.Drawing.Size(28, 16)
        Me.lblDay19.TabIndex = 164
        Me.lblDay19.Text = "31"
        Me.lblDay19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku26
        '
        Me.lblKyaku26.BackColor = System.Drawing.Color.White
        Me.lblKyaku26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku26.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku26.Name = "lblKyaku26"
        Me.lblKyaku26.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku26.TabIndex = 166
        Me.lblKyaku26.Text = "12345"
        Me.lblKyaku26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu26
        '
        Me.lblKosu26.BackColor = System.Drawing.Color.White
        Me.lblKosu26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu26.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu26.Name = "lblKosu26"
        Me.lblKosu26.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu26.TabIndex = 167
        Me.lblKosu26.Text = "12345"
        Me.lblKosu26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei26
        '
        Me.lblUrkei26.BackColor = System.Drawing.Color.White
        Me.lblUrkei26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei26.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei26.Name = "lblUrkei26"
        Me.lblUrkei26.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei26.TabIndex = 168
        Me.lblUrkei26.Text = "12345"
        Me.lblUrkei26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori26
        '
        Me.lblSori26.BackColor = System.Drawing.Color.White
        Me.lblSori26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori26.Location = New System.Drawing.Point(17, 51)
        Me.lblSori26.Name = "lblSori26"
        Me.lblSori26.Size = New System.Drawing.Size(84, 14)
        Me.lblSori26.TabIndex = 170
        Me.lblSori26.Text = "123,123,123"
        Me.lblSori26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay26
        '
        Me.lblDay26.BackColor = System.Drawing.Color.White
        Me.lblDay26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay26.Location = New System.Drawing.Point(1, 3)
        Me.lblDay26.Name = "lblDay26"
        Me.lblDay26.Size = New System.Drawing.Size(28, 16)
        Me.lblDay26.TabIndex = 171
        Me.lblDay26.Text = "31"
        Me.lblDay26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku33
        '
        Me.lblKyaku33.BackColor = System.Drawing.Color.White
        Me.lblKyaku33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku33.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku33.Name = "lblKyaku33"
        Me.lblKyaku33.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku33.TabIndex = 173
        Me.lblKyaku33.Text = "12345"
        Me.lblKyaku33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu33
        '
        Me.lblKosu33.BackColor = System.Drawing.Color.White
        Me.lblKosu33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu33.Location = New System.Drawing.Point(55, 19)
        Me.lblKosu33.Name = "lblKosu33"
        Me.lblKosu33.Size = New System.Drawing.Size(46, 14)
        Me.lblKosu33.TabIndex = 174
        Me.lblKosu33.Text = "12345"
        Me.lblKosu33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei33
        '
        Me.lblUrkei33.BackColor = System.Drawing.Color.White
        Me.lblUrkei33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei33.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei33.Name = "lblUrkei33"
        Me.lblUrkei33.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei33.TabIndex = 175
        Me.lblUrkei33.Text = "12345"
        Me.lblUrkei33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori33
        '
        Me.lblSori33.BackColor = System.Drawing.Color.White
        Me.lblSori33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori33.Location = New System.Drawing.Point(17, 51)
        Me.lblSori33.Name = "lblSori33"
        Me.lblSori33.Size = New System.Drawing.Size(84, 14)
        Me.lblSori33.TabIndex = 176
        Me.lblSori33.Text = "123,123,123"
        Me.lblSori33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay33
        '
        Me.lblDay33.BackColor = System.Drawing.Color.White
        Me.lblDay33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay33.Location = New System.Drawing.Point(1, 3)
        Me.lblDay33.Name = "lblDay33"
        Me.lblDay33.Size = New System.Drawing.Size(28, 16)
        Me.lblDay33.TabIndex = 177
        Me.lblDay33.Text = "31"
        Me.lblDay33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku_H
        '
        Me.lblKyaku_H.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKyaku_H.Location = New System.Drawing.Point(129, 3)
        Me.lblKyaku_H.Name = "lblKyaku_H"
        Me.lblKyaku_H.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_H.TabIndex = 179
        Me.lblKyaku_H.Text = "12345"
        Me.lblKyaku_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_H
        '
        Me.lblKosu_H.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKosu_H.Location = New System.Drawing.Point(129, 19)
        Me.lblKosu_H.Name = "lblKosu_H"
        Me.lblKosu_H.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_H.TabIndex = 180
        Me.lblKosu_H.Text = "12345"
        Me.lblKosu_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_H
        '
        Me.lblUrkei_H.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUrkei_H.Location = New System.Drawing.Point(129, 35)
        Me.lblUrkei_H.Name = "lblUrkei_H"
        Me.lblUrkei_H.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_H.TabIndex = 181
        Me.lblUrkei_H.Text = "12345"
        Me.lblUrkei_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori_H
        '
        Me.lblSori_H.BackColor = System.Drawing.Color.Silver
        Me.lblSori_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSori_H.Location = New System.Drawing.Point(129, 51)
        Me.lblSori_H.Name = "lblSori_H"
        Me.lblSori_H.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_H.TabIndex = 182
        Me.lblSori_H.Text = "123,123,123"
        Me.lblSori_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi5
        '
        Me.lblYoubi5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi5.Location = New System.Drawing.Point(415, 12)
        Me.lblYoubi5.Name = "lblYoubi5"
        Me.lblYoubi5.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi5.TabIndex = 169
        Me.lblYoubi5.Text = "日曜日"
        Me.lblYoubi5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku6
        '
        Me.lblKyaku6.BackColor = System.Drawing.Color.White
        Me.lblKyaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku6.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku6.Name = "lblKyaku6"
        Me.lblKyaku6.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku6.TabIndex = 185
        Me.lblKyaku6.Text = "12345"
        Me.lblKyaku6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu6
        '
        Me.lblKosu6.BackColor = System.Drawing.Color.White
        Me.lblKosu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu6.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu6.Name = "lblKosu6"
        Me.lblKosu6.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu6.TabIndex = 186
        Me.lblKosu6.Text = "12345"
        Me.lblKosu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei6
        '
        Me.lblUrkei6.BackColor = System.Drawing.Color.White
        Me.lblUrkei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei6.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei6.Name = "lblUrkei6"
        Me.lblUrkei6.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei6.TabIndex = 187
        Me.lblUrkei6.Text = "12345"
        Me.lblUrkei6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori6
        '
        Me.lblSori6.BackColor = System.Drawing.Color.White
        Me.lblSori6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori6.Location = New System.Drawing.Point(15, 51)
        Me.lblSori6.Name = "lblSori6"
        Me.lblSori6.Size = New System.Drawing.Size(86, 14)
        Me.lblSori6.TabIndex = 188
        Me.lblSori6.Text = "123,123,123"
        Me.lblSori6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay6
        '
        Me.lblDay6.BackColor = System.Drawing.Color.White
        Me.lblDay6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay6.Location = New System.Drawing.Point(1, 1)
        Me.lblDay6.Name = "lblDay6"
        Me.lblDay6.Size = New System.Drawing.Size(28, 16)
        Me.lblDay6.TabIndex = 189
        Me.lblDay6.Text = "31"
        Me.lblDay6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku13
        '
        Me.lblKyaku13.BackColor = System.Drawing.Color.White
        Me.lblKyaku13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku13.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku13.Name = "lblKyaku13"
        Me.lblKyaku13.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku13.TabIndex = 191
        Me.lblKyaku13.Text = "12345"
        Me.lblKyaku13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu13
        '
        Me.lblKosu13.BackColor = System.Drawing.Color.White
        Me.lblKosu13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu13.Location = New System.Drawing.Point(50, 19)
        Me.lblKosu13.Name = "lblKosu13"
        Me.lblKosu13.Size = New System.Drawing.Size(51, 14)
        Me.lblKosu13.TabIndex = 192
        Me.lblKosu13.Text = "12345"
        Me.lblKosu13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei13
        '
        Me.lblUrkei13.BackColor = System.Drawing.Color.White
        Me.lblUrkei13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei13.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei13.Name = "lblUrkei13"
        Me.lblUrkei13.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei13.TabIndex = 193
        Me.lblUrkei13.Text = "12345"
        Me.lblUrkei13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori13
        '
        Me.lblSori13.BackColor = System.Drawing.Color.White
        Me.lblSori13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori13.Location = New System.Drawing.Point(17, 51)
        Me.lblSori13.Name = "lblSori13"
        Me.lblSori13.Size = New System.Drawing.Size(84, 14)
        Me.lblSori13.TabIndex = 194
        Me.lblSori13.Text = "123,123,123"
        Me.lblSori13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay13
        '
        Me.lblDay13.BackColor = System.Drawing.Color.White
        Me.lblDay13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay13.Location = New System.Drawing.Point(1, 3)
        Me.lblDay13.Name = "lblDay13"
        Me.lblDay13.Size = New System.Drawing.Size(28, 16)
        Me.lblDay13.TabIndex = 195
        Me.lblDay13.Text = "31"
        Me.lblDay13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku20
        '
        Me.lblKyaku20.BackColor = System.Drawing.Color.White
        Me.lblKyaku20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku20.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku20.Name = "lblKyaku20"
        Me.lblKyaku20.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku20.TabIndex = 197
        Me.lblKyaku20.Text = "12345"
        Me.lblKyaku20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu20
        '
        Me.lblKosu20.BackColor = System.Drawing.Color.White
        Me.lblKosu20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu20.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu20.Name = "lblKosu20"
        Me.lblKosu20.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu20.TabIndex = 198
        Me.lblKosu20.Text = "12345"
        Me.lblKosu20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei20
        '
        Me.lblUrkei20.BackColor = System.Drawing.Color.White
        Me.lblUrkei20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei20.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei20.Name = "lblUrkei20"
        Me.lblUrkei20.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei20.TabIndex = 199
        Me.lblUrkei20.Text = "12345"
        Me.lblUrkei20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori20
        '
        Me.lblSori20.BackColor = System.Drawing.Color.White
        Me.lblSori20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori20.Location = New System.Drawing.Point(17, 51)
        Me.lblSori20.Name = "lblSori20"
        Me.lblSori20.Size = New System.Drawing.Size(84, 14)
        Me.lblSori20.TabIndex = 200
        Me.lblSori20.Text = "123,123,123"
        Me.lblSori20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay20
        '
        Me.lblDay20.BackColor = System.Drawing.Color.White
        Me.lblDay20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay20.Location = New System.Drawing.Point(1, 3)
        Me.lblDay20.Name = "lblDay20"
        Me.lblDay20.Size = New System.Drawing.Size(28, 16)
        Me.lblDay20.TabIndex = 201
        Me.lblDay20.Text = "31"
        Me.lblDay20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku27
        '
        Me.lblKyaku27.BackColor = System.Drawing.Color.White
        Me.lblKyaku27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku27.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku27.Name = "lblKyaku27"
        Me.lblKyaku27.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku27.TabIndex = 203
        Me.lblKyaku27.Text = "12345"
        Me.lblKyaku27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu27
        '
        Me.lblKosu27.BackColor = System.Drawing.Color.White
        Me.lblKosu27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu27.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu27.Name = "lblKosu27"
        Me.lblKosu27.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu27.TabIndex = 204
        Me.lblKosu27.Text = "12345"
        Me.lblKosu27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei27
        '
        Me.lblUrkei27.BackColor = System.Drawing.Color.White
        Me.lblUrkei27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei27.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei27.Name = "lblUrkei27"
        Me.lblUrkei27.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei27.TabIndex = 205
        Me.lblUrkei27.Text = "12345"
        Me.lblUrkei27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori27
        '
        Me.lblSori27.BackColor = System.Drawing.Color.White
        Me.lblSori27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori27.Location = New System.Drawing.Point(17, 51)
        Me.lblSori27.Name = "lblSori27"
        Me.lblSori27.Size = New System.Drawing.Size(84, 14)
        Me.lblSori27.TabIndex = 207
        Me.lblSori27.Text = "123,123,123"
        Me.lblSori27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay27
        '
        Me.lblDay27.BackColor = System.Drawing.Color.White
        Me.lblDay27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay27.Location = New System.Drawing.Point(1, 3)
        Me.lblDay27.Name = "lblDay27"
        Me.lblDay27.Size = New System.Drawing.Size(28, 16)
        Me.lblDay27.TabIndex = 208
        Me.lblDay27.Text = "31"
        Me.lblDay27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku34
        '
        Me.lblKyaku34.BackColor = System.Drawing.Color.White
        Me.lblKyaku34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku34.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku34.Name = "lblKyaku34"
        Me.lblKyaku34.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku34.TabIndex = 210
        Me.lblKyaku34.Text = "12345"
        Me.lblKyaku34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu34
        '
        Me.lblKosu34.BackColor = System.Drawing.Color.White
        Me.lblKosu34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu34.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu34.Name = "lblKosu34"
        Me.lblKosu34.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu34.TabIndex = 211
        Me.lblKosu34.Text = "12345"
        Me.lblKosu34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei34
        '
        Me.lblUrkei34.BackColor = System.Drawing.Color.White
        Me.lblUrkei34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei34.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei34.Name = "lblUrkei34"
        Me.lblUrkei34.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei34.TabIndex = 212
        Me.lblUrkei34.Text = "12345"
        Me.lblUrkei34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori34
        '
        Me.lblSori34.BackColor = System.Drawing.Color.White
        Me.lblSori34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori34.Location = New System.Drawing.Point(17, 51)
        Me.lblSori34.Name = "lblSori34"
        Me.lblSori34.Size = New System.Drawing.Size(84, 14)
        Me.lblSori34.TabIndex = 213
        Me.lblSori34.Text = "123,123,123"
        Me.lblSori34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay34
        '
        Me.lblDay34.BackColor = System.Drawing.Color.White
        Me.lblDay34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay34.Location = New System.Drawing.Point(1, 3)
        Me.lblDay34.Name = "lblDay34"
        Me.lblDay34.Size = New System.Drawing.Size(28, 16)
        Me.lblDay34.TabIndex = 214
        Me.lblDay34.Text = "31"
        Me.lblDay34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Silver
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(247, 3)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(84, 16)
        Me.Label154.TabIndex = 216
        Me.Label154.Text = "月計客数"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Silver
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(247, 19)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(84, 16)
        Me.Label153.TabIndex = 217
        Me.Label153.Text = "月計数量"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Silver
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(247, 35)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(84, 16)
        Me.Label152.TabIndex = 218
        Me.Label152.Text = "月計売上金額"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Silver
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(247, 51)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(84, 16)
        Me.Label151.TabIndex = 219
        Me.Label151.Text = "月計粗利額"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi6
        '
        Me.lblYoubi6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi6.Location = New System.Drawing.Point(518, 12)
        Me.lblYoubi6.Name = "lblYoubi6"
        Me.lblYoubi6.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi6.TabIndex = 206
        Me.lblYoubi6.Text = "日曜日"
        Me.lblYoubi6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyaku7
        '
        Me.lblKyaku7.BackColor = System.Drawing.Color.White
        Me.lblKyaku7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku7.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku7.Name = "lblKyaku7"
        Me.lblKyaku7.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku7.TabIndex = 222
        Me.lblKyaku7.Text = "12345"
        Me.lblKyaku7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu7
        '
        Me.lblKosu7.BackColor = System.Drawing.Color.White
        Me.lblKosu7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu7.Location = New System.Drawing.Point(53, 19)
        Me.lblKosu7.Name = "lblKosu7"
        Me.lblKosu7.Size = New System.Drawing.Size(48, 14)
        Me.lblKosu7.TabIndex = 223
        Me.lblKosu7.Text = "12345"
        Me.lblKosu7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei7
        '
        Me.lblUrkei7.BackColor = System.Drawing.Color.White
        Me.lblUrkei7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei7.Location = New System.Drawing.Point(15, 35)
        Me.lblUrkei7.Name = "lblUrkei7"
        Me.lblUrkei7.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei7.TabIndex = 224
        Me.lblUrkei7.Text = "12345"
        Me.lblUrkei7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori7
        '
        Me.lblSori7.BackColor = System.Drawing.Color.White
        Me.lblSori7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori7.Location = New System.Drawing.Point(15, 51)
        Me.lblSori7.Name = "lblSori7"
        Me.lblSori7.Size = New System.Drawing.Size(86, 14)
        Me.lblSori7.TabIndex = 225
        Me.lblSori7.Text = "123,123,123"
        Me.lblSori7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay7
        '
        Me.lblDay7.BackColor = System.Drawing.Color.White
        Me.lblDay7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay7.Location = New System.Drawing.Point(1, 1)
        Me.lblDay7.Name = "lblDay7"
        Me.lblDay7.Size = New System.Drawing.Size(28, 16)
        Me.lblDay7.TabIndex = 226
        Me.lblDay7.Text = "31"
        Me.lblDay7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku14
        '
        Me.lblKyaku14.BackColor = System.Drawing.Color.White
        Me.lblKyaku14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku14.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku14.Name = "lblKyaku14"
        Me.lblKyaku14.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku14.TabIndex = 228
        Me.lblKyaku14.Text = "12345"
        Me.lblKyaku14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu14
        '
        Me.lblKosu14.BackColor = System.Drawing.Color.White
        Me.lblKosu14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu14.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu14.Name = "lblKosu14"
        Me.lblKosu14.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu14.TabIndex = 229
        Me.lblKosu14.Text = "12345"
        Me.lblKosu14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei14
        '
        Me.lblUrkei14.BackColor = System.Drawing.Color.White
        Me.lblUrkei14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei14.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei14.Name = "lblUrkei14"
        Me.lblUrkei14.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei14.TabIndex = 230
        Me.lblUrkei14.Text = "12345"
        Me.lblUrkei14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori14
        '
        Me.lblSori14.BackColor = System.Drawing.Color.White
        Me.lblSori14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori14.Location = New System.Drawing.Point(17, 51)
        Me.lblSori14.Name = "lblSori14"
        Me.lblSori14.Size = New System.Drawing.Size(84, 14)
        Me.lblSori14.TabIndex = 231
        Me.lblSori14.Text = "123,123,123"
        Me.lblSori14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay14
        '
        Me.lblDay14.BackColor = System.Drawing.Color.White
        Me.lblDay14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay14.Location = New System.Drawing.Point(1, 3)
        Me.lblDay14.Name = "lblDay14"
        Me.lblDay14.Size = New System.Drawing.Size(28, 16)
        Me.lblDay14.TabIndex = 232
        Me.lblDay14.Text = "31"
        Me.lblDay14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku21
        '
        Me.lblKyaku21.BackColor = System.Drawing.Color.White
        Me.lblKyaku21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku21.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku21.Name = "lblKyaku21"
        Me.lblKyaku21.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku21.TabIndex = 234
        Me.lblKyaku21.Text = "12345"
        Me.lblKyaku21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu21
        '
        Me.lblKosu21.BackColor = System.Drawing.Color.White
        Me.lblKosu21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu21.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu21.Name = "lblKosu21"
        Me.lblKosu21.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu21.TabIndex = 235
        Me.lblKosu21.Text = "12345"
        Me.lblKosu21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei21
        '
        Me.lblUrkei21.BackColor = System.Drawing.Color.White
        Me.lblUrkei21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei21.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei21.Name = "lblUrkei21"
        Me.lblUrkei21.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei21.TabIndex = 236
        Me.lblUrkei21.Text = "12345"
        Me.lblUrkei21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori21
        '
        Me.lblSori21.BackColor = System.Drawing.Color.White
        Me.lblSori21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori21.Location = New System.Drawing.Point(17, 51)
        Me.lblSori21.Name = "lblSori21"
        Me.lblSori21.Size = New System.Drawing.Size(84, 14)
        Me.lblSori21.TabIndex = 237
        Me.lblSori21.Text = "123,123,123"
        Me.lblSori21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay21
        '
        Me.lblDay21.BackColor = System.Drawing.Color.White
        Me.lblDay21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay21.Location = New System.Drawing.Point(1, 3)
        Me.lblDay21.Name = "lblDay21"
        Me.lblDay21.Size = New System.Drawing.Size(28, 16)
        Me.lblDay21.TabIndex = 238
        Me.lblDay21.Text = "31"
        Me.lblDay21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku28
        '
        Me.lblKyaku28.BackColor = System.Drawing.Color.White
        Me.lblKyaku28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku28.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku28.Name = "lblKyaku28"
        Me.lblKyaku28.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku28.TabIndex = 240
        Me.lblKyaku28.Text = "12345"
        Me.lblKyaku28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu28
        '
        Me.lblKosu28.BackColor = System.Drawing.Color.White
        Me.lblKosu28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu28.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu28.Name = "lblKosu28"
        Me.lblKosu28.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu28.TabIndex = 241
        Me.lblKosu28.Text = "12345"
        Me.lblKosu28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei28
        '
        Me.lblUrkei28.BackColor = System.Drawing.Color.White
        Me.lblUrkei28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei28.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei28.Name = "lblUrkei28"
        Me.lblUrkei28.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei28.TabIndex = 242
        Me.lblUrkei28.Text = "12345"
        Me.lblUrkei28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori28
        '
        Me.lblSori28.BackColor = System.Drawing.Color.White
        Me.lblSori28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori28.Location = New System.Drawing.Point(17, 51)
        Me.lblSori28.Name = "lblSori28"
        Me.lblSori28.Size = New System.Drawing.Size(84, 14)
        Me.lblSori28.TabIndex = 244
        Me.lblSori28.Text = "123,123,123"
        Me.lblSori28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay28
        '
        Me.lblDay28.BackColor = System.Drawing.Color.White
        Me.lblDay28.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay28.Location = New System.Drawing.Point(1, 3)
        Me.lblDay28.Name = "lblDay28"
        Me.lblDay28.Size = New System.Drawing.Size(28, 16)
        Me.lblDay28.TabIndex = 245
        Me.lblDay28.Text = "31"
        Me.lblDay28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku35
        '
        Me.lblKyaku35.BackColor = System.Drawing.Color.White
        Me.lblKyaku35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku35.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku35.Name = "lblKyaku35"
        Me.lblKyaku35.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku35.TabIndex = 247
        Me.lblKyaku35.Text = "12345"
        Me.lblKyaku35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu35
        '
        Me.lblKosu35.BackColor = System.Drawing.Color.White
        Me.lblKosu35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu35.Location = New System.Drawing.Point(51, 19)
        Me.lblKosu35.Name = "lblKosu35"
        Me.lblKosu35.Size = New System.Drawing.Size(50, 14)
        Me.lblKosu35.TabIndex = 248
        Me.lblKosu35.Text = "12345"
        Me.lblKosu35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei35
        '
        Me.lblUrkei35.BackColor = System.Drawing.Color.White
        Me.lblUrkei35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei35.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei35.Name = "lblUrkei35"
        Me.lblUrkei35.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei35.TabIndex = 249
        Me.lblUrkei35.Text = "12345"
        Me.lblUrkei35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori35
        '
        Me.lblSori35.BackColor = System.Drawing.Color.White
        Me.lblSori35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori35.Location = New System.Drawing.Point(17, 51)
        Me.lblSori35.Name = "lblSori35"
        Me.lblSori35.Size = New System.Drawing.Size(84, 14)
        Me.lblSori35.TabIndex = 250
        Me.lblSori35.Text = "123,123,123"
        Me.lblSori35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay35
        '
        Me.lblDay35.BackColor = System.Drawing.Color.White
        Me.lblDay35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay35.Location = New System.Drawing.Point(1, 3)
        Me.lblDay35.Name = "lblDay35"
        Me.lblDay35.Size = New System.Drawing.Size(28, 16)
        Me.lblDay35.TabIndex = 251
        Me.lblDay35.Text = "31"
        Me.lblDay35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku_M
        '
        Me.lblKyaku_M.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKyaku_M.Location = New System.Drawing.Point(355, 3)
        Me.lblKyaku_M.Name = "lblKyaku_M"
        Me.lblKyaku_M.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_M.TabIndex = 253
        Me.lblKyaku_M.Text = "123456"
        Me.lblKyaku_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_M
        '
        Me.lblKosu_M.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKosu_M.Location = New System.Drawing.Point(355, 19)
        Me.lblKosu_M.Name = "lblKosu_M"
        Me.lblKosu_M.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_M.TabIndex = 254
        Me.lblKosu_M.Text = "1234"
        Me.lblKosu_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_M
        '
        Me.lblUrkei_M.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUrkei_M.Location = New System.Drawing.Point(355, 35)
        Me.lblUrkei_M.Name = "lblUrkei_M"
        Me.lblUrkei_M.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_M.TabIndex = 255
        Me.lblUrkei_M.Text = "1234"
        Me.lblUrkei_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori_M
        '
        Me.lblSori_M.BackColor = System.Drawing.Color.Silver
        Me.lblSori_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSori_M.Location = New System.Drawing.Point(355, 51)
        Me.lblSori_M.Name = "lblSori_M"
        Me.lblSori_M.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_M.TabIndex = 256
        Me.lblSori_M.Text = "123,123,123"
        Me.lblSori_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi7
        '
        Me.lblYoubi7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi7.Location = New System.Drawing.Point(621, 12)
        Me.lblYoubi7.Name = "lblYoubi7"
        Me.lblYoubi7.Size = New System.Drawing.Size(103, 24)
        Me.lblYoubi7.TabIndex = 243
        Me.lblYoubi7.Text = "日曜日"
        Me.lblYoubi7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(473, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 257
        Me.Label8.Text = "前年客数"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(473, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 258
        Me.Label7.Text = "前年数量"
    End Sub

End Class
