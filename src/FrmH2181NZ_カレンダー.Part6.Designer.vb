Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '  
        'pnlBox6  
        '  
        Me.pnlBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox6.Controls.Add(Me.lblSori6)
        Me.pnlBox6.Controls.Add(Me.lblKyaku6)
        Me.pnlBox6.Controls.Add(Me.lblKosu6)
        Me.pnlBox6.Controls.Add(Me.lblUrkei6)
        Me.pnlBox6.Controls.Add(Me.lblDay6)
        Me.pnlBox6.Controls.Add(Me.lblTenki6)
        Me.pnlBox6.Location = New System.Drawing.Point(518, 36)
        Me.pnlBox6.Name = "pnlBox6"
        Me.pnlBox6.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox6.TabIndex = 113
        '  
        'pnlBox5  
        '  
        Me.pnlBox5.BackColor = System.Drawing.Color.White
        Me.pnlBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox5.Controls.Add(Me.lblSori5)
        Me.pnlBox5.Controls.Add(Me.lblKyaku5)
        Me.pnlBox5.Controls.Add(Me.lblKosu5)
        Me.pnlBox5.Controls.Add(Me.lblUrkei5)
        Me.pnlBox5.Controls.Add(Me.lblDay5)
        Me.pnlBox5.Controls.Add(Me.lblTenki5)
        Me.pnlBox5.Location = New System.Drawing.Point(415, 36)
        Me.pnlBox5.Name = "pnlBox5"
        Me.pnlBox5.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox5.TabIndex = 113
        '  
        'pnlBox3  
        '  
        Me.pnlBox3.BackColor = System.Drawing.Color.White
        Me.pnlBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox3.Controls.Add(Me.lblSori3)
        Me.pnlBox3.Controls.Add(Me.lblKyaku3)
        Me.pnlBox3.Controls.Add(Me.lblKosu3)
        Me.pnlBox3.Controls.Add(Me.lblUrkei3)
        Me.pnlBox3.Controls.Add(Me.lblDay3)
        Me.pnlBox3.Controls.Add(Me.lblTenki3)
        Me.pnlBox3.Location = New System.Drawing.Point(209, 36)
        Me.pnlBox3.Name = "pnlBox3"
        Me.pnlBox3.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox3.TabIndex = 74
        '  
        'pnlBox4  
        '  
        Me.pnlBox4.BackColor = System.Drawing.Color.White
        Me.pnlBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox4.Controls.Add(Me.lblSori4)
        Me.pnlBox4.Controls.Add(Me.lblKyaku4)
        Me.pnlBox4.Controls.Add(Me.lblKosu4)
        Me.pnlBox4.Controls.Add(Me.lblUrkei4)
        Me.pnlBox4.Controls.Add(Me.lblDay4)
        Me.pnlBox4.Controls.Add(Me.lblTenki4)
        Me.pnlBox4.Location = New System.Drawing.Point(312, 36)
        Me.pnlBox4.Name = "pnlBox4"
        Me.pnlBox4.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox4.TabIndex = 111
        '  
        'pnlBox2  
        '  
        Me.pnlBox2.BackColor = System.Drawing.Color.White
        Me.pnlBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox2.Controls.Add(Me.lblTenki2)
        Me.pnlBox2.Controls.Add(Me.lblDay2)
        Me.pnlBox2.Controls.Add(Me.lblSori2)
        Me.pnlBox2.Controls.Add(Me.lblKyaku2)
        Me.pnlBox2.Controls.Add(Me.lblKosu2)
        Me.pnlBox2.Controls.Add(Me.lblUrkei2)
        Me.pnlBox2.Location = New System.Drawing.Point(106, 36)
        Me.pnlBox2.Name = "pnlBox2"
        Me.pnlBox2.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox2.TabIndex = 37
        '  
        'pnlBox1  
        '  
        Me.pnlBox1.BackColor = System.Drawing.Color.White
        Me.pnlBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBox1.Controls.Add(Me.lblTenki1)
        Me.pnlBox1.Controls.Add(Me.lblDay1)
        Me.pnlBox1.Controls.Add(Me.lblSori1)
        Me.pnlBox1.Controls.Add(Me.lblKyaku1)
        Me.pnlBox1.Controls.Add(Me.lblUrkei1)
        Me.pnlBox1.Controls.Add(Me.lblKosu1)
        Me.pnlBox1.Location = New System.Drawing.Point(3, 36)
        Me.pnlBox1.Name = "pnlBox1"
        Me.pnlBox1.Size = New System.Drawing.Size(103, 69)
        Me.pnlBox1.TabIndex = 25
        '  
        'Panel3  
        '  
        Me.Panel3.BackColor = System.Drawing.Color.Green
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(725, 335)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(273, 24)
        Me.Panel3.TabIndex = 306
        '  
        'Panel2  
        '  
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.lblSori_MZ)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Controls.Add(Me.Label79)
        Me.Panel2.Controls.Add(Me.Label78)
        Me.Panel2.Controls.Add(Me.Label77)
        Me.Panel2.Controls.Add(Me.lblKyaku_H)
        Me.Panel2.Controls.Add(Me.lblKosu_H)
        Me.Panel2.Controls.Add(Me.lblUrkei_H)
        Me.Panel2.Controls.Add(Me.lblSori_H)
        Me.Panel2.Controls.Add(Me.Label154)
        Me.Panel2.Controls.Add(Me.Label153)
        Me.Panel2.Controls.Add(Me.Label152)
        Me.Panel2.Controls.Add(Me.Label151)
        Me.Panel2.Controls.Add(Me.lblKyaku_M)
        Me.Panel2.Controls.Add(Me.lblKosu_M)
        Me.Panel2.Controls.Add(Me.lblUrkei_M)
        Me.Panel2.Controls.Add(Me.lblSori_M)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblKyaku_MZ)
        Me.Panel2.Controls.Add(Me.lblKosu_MZ)
        Me.Panel2.Controls.Add(Me.lblUrkei_MZ)
        Me.Panel2.Location = New System.Drawing.Point(312, 382)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(684, 70)
        Me.Panel2.TabIndex = 266
        '  
        'Panel1  
        '  
        Me.Panel1.BackColor = System.Drawing.Color.Green
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Location = New System.Drawing.Point(209, 382)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(103, 69)
        Me.Panel1.TabIndex = 349
        '  
        'Label117  
        '  
        Me.Label117.BackColor = System.Drawing.Color.Green
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CByte(128)))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(18, 3)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(84, 16)
        Me.Label117.TabIndex = 105
        Me.Label117.Text = "客数"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '  
        'Label116  
        '  
        Me.Label116.BackColor = System.Drawing.Color.Green
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CByte(128)))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(18, 19)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(84, 16)
        Me.Label116.TabIndex = 106
        Me.Label116.Text = "売上数量"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '  
        'Label115  
        '  
        Me.Label115.BackColor = System.Drawing.Color.Green
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CByte(128)))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(18, 35)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(84, 16)
        Me.Label115.TabIndex = 107
        Me.Label115.Text = "売上金額"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '  
        'FrmH2181NZ_カレンダー  
        '  
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 720)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl年月To)
        Me.Controls.Add(Me.lbl年月From)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblCondNm)
        Me.Controls.Add(Me.txtCond)
        Me.Controls.Add(Me.lblCond)
        Me.Controls.Add(Me.lbl部門NmTo)
        Me.Controls.Add(Me.lbl部門NmFrom)
        Me.Controls.Add(Me.txt部門To)
        Me.Controls.Add(Me.lbl部門から)
        Me.Controls.Add(Me.txt部門From)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt年月From)
        Me.Controls.Add(Me.lbl年月)
        Me.Controls.Add(Me.CntHP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmH2181NZ_カレンダー"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlBox37.ResumeLayout(False)
        Me.pnlBox36.ResumeLayout(False)
        Me.pnlBox35.ResumeLayout(False)
        Me.pnlBox34.ResumeLayout(False)
        Me.pnlBox33.ResumeLayout(False)
        Me.pnlBox32.ResumeLayout(False)
        Me.pnlBox31.ResumeLayout(False)
        Me.pnlBox30.ResumeLayout(False)
        Me.pnlBox29.ResumeLayout(False)
        Me.pnlBox28.ResumeLayout(False)
        Me.pnlBox27.ResumeLayout(False)
        Me.pnlBox26.ResumeLayout(False)
        Me.pnlBox25.ResumeLayout(False)
        Me.pnlBox24.ResumeLayout(False)
        Me.pnlBox23.ResumeLayout(False)
        Me.pnlBox22.ResumeLayout(False)
        Me.pnlBox21.ResumeLayout(False)
        Me.pnlBox20.ResumeLayout(False)
        Me.pnlBox19.ResumeLayout(False)
        Me.pnlBox18.ResumeLayout(False)
        Me.pnlBox17.ResumeLayout(False)
        Me.pnlBox16.ResumeLayout(False)
        Me.pnlBox15.ResumeLayout(False)
        Me.pnlBox14.ResumeLayout(False)
        Me.pnlBox13.ResumeLayout(False)
        Me.pnlBox12.ResumeLayout(False)
        Me.pnlBox11.ResumeLayout(False)
        Me.pnlBox10.ResumeLayout(False)
        Me.pnlBox9.ResumeLayout(False)
        Me.pnlBox8.ResumeLayout(False)
        Me.pnlBox7.ResumeLayout(False)
        Me.pnlBox6.ResumeLayout(False)
        Me.pnlBox5.ResumeLayout(False)
        Me.pnlBox3.ResumeLayout(False)
        Me.pnlBox4.ResumeLayout(False)
        Me.pnlBox2.ResumeLayout(False)
        Me.pnlBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
