Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedures are required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ListBox16_16
        '
        Me.ListBox16_16.Items.AddRange(New Object() {"آبادان", "اهواز", "دزفول"})
        Me.ListBox16_16.Location = New System.Drawing.Point(28, 12)
        Me.ListBox16_16.Name = "ListBox16_16"
        Me.ListBox16_16.Size = New System.Drawing.Size(17, 17)
        Me.ListBox16_16.TabIndex = 38
        Me.ListBox16_16.Visible = False
        '
        'ListBox16
        '
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Items.AddRange(New Object() {"631", "611", "641"})
        Me.ListBox16.Location = New System.Drawing.Point(5, 12)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(17, 17)
        Me.ListBox16.TabIndex = 37
        Me.ListBox16.Visible = False
        '
        'ListBox17_17
        '
        Me.ListBox17_17.FormattingEnabled = True
        Me.ListBox17_17.Items.AddRange(New Object() {"بجنورد"})
        Me.ListBox17_17.Location = New System.Drawing.Point(28, 12)
        Me.ListBox17_17.Name = "ListBox17_17"
        Me.ListBox17_17.Size = New System.Drawing.Size(17, 17)
        Me.ListBox17_17.TabIndex = 40
        Me.ListBox17_17.Visible = False
        '
        'ListBox17
        '
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Items.AddRange(New Object() {"584"})
        Me.ListBox17.Location = New System.Drawing.Point(5, 12)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(17, 17)
        Me.ListBox17.TabIndex = 39
        Me.ListBox17.Visible = False
        '
        'ListBox18_18
        '
        Me.ListBox18_18.FormattingEnabled = True
        Me.ListBox18_18.Items.AddRange(New Object() {"تربت جام", "تربت حیدریه", "سبزوار", "قوچان", "مشهد", "نیشابور"})
        Me.ListBox18_18.Location = New System.Drawing.Point(28, 12)
        Me.ListBox18_18.Name = "ListBox18_18"
        Me.ListBox18_18.Size = New System.Drawing.Size(17, 17)
        Me.ListBox18_18.TabIndex = 42
        Me.ListBox18_18.Visible = False
        '
        'ListBox18
        '
        Me.ListBox18.FormattingEnabled = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBox29.Name = "ListBox29"
        Me.ListBox29.Size = New System.Drawing.Size(17, 17)
        Me.ListBox29.TabIndex = 63
        Me.ListBox29.Visible = False
        '
        'ListBox30_30
        '
        Me.ListBox30_30.FormattingEnabled = True
        Me.ListBox30_30.Items.AddRange(New Object() {"بروجرد", "خرم آباد"})
        Me.ListBox30_30.Location = New System.Drawing.Point(28, 12)
        Me.ListBox30_30.Name = "ListBox30_30"
        Me.ListBox30_30.Size = New System.Drawing.Size(17, 17)
        Me.ListBox30_30.TabIndex = 66
        Me.ListBox30_30.Visible = False
        '
        'ListBox30
        '
        Me.ListBox30.FormattingEnabled = True
        Me.ListBox30.Items.AddRange(New Object() {"662", "661"})
        Me.ListBox30.Location = New System.Drawing.Point(5, 12)
        Me.ListBox30.Name = "ListBox30"
        Me.ListBox30.Size = New System.Drawing.Size(17, 17)
        Me.ListBox30.TabIndex = 65
        Me.ListBox30.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(381, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "جستجوی شهرستان"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox2.TabIndex = 69
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox3.TabIndex = 70
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox4.TabIndex = 71
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox5.TabIndex = 72
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(93, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "تغییر پس‌زمینه"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 192)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 74
        Me.Button3.Text = "درباره"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 13)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "پیش‌شماره: کد پیش‌شماره شهرستان‌های ایران"
        Me.Label5.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(503, 227)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox30)
        Me.Controls.Add(Me.ListBox30_30)
        Me.Controls.Add(Me.ListBox29)
        Me.Controls.Add(Me.ListBox29_29)
        Me.Controls.Add(Me.ListBox28)
        Me.Controls.Add(Me.ListBox28_28)
        Me.Controls.Add(Me.ListBox27)
        Me.Controls.Add(Me.ListBox27_27)
        Me.Controls.Add(Me.ListBox26)
        Me.Controls.Add(Me.ListBox26_26)
        Me.Controls.Add(Me.ListBox25)
        Me.Controls.Add(Me.ListBox25_25)
        Me.Controls.Add(Me.ListBox24)
        Me.Controls.Add(Me.ListBox24_24)
        Me.Controls.Add(Me.ListBox23)
        Me.Controls.Add(Me.ListBox23_23)
        Me.Controls.Add(Me.ListBox22)
        Me.Controls.Add(Me.ListBox22_22)
        Me.Controls.Add(Me.ListBox21)
        Me.Controls.Add(Me.ListBox21_21)
        Me.Controls.Add(Me.ListBox20)
        Me.Controls.Add(Me.ListBox20_20)
        Me.Controls.Add(Me.ListBox19)
        Me.Controls.Add(Me.ListBox19_19)
        Me.Controls.Add(Me.ListBox18)
        Me.Controls.Add(Me.ListBox18_18)
        Me.Controls.Add(Me.ListBox17)
        Me.Controls.Add(Me.ListBox17_17)
        Me.Controls.Add(Me.ListBox16)
        Me.Controls.Add(Me.ListBox16_16)
        Me.Controls.Add(Me.ListBox15)
        Me.Controls.Add(Me.ListBox15_15)
        Me.Controls.Add(Me.ListBox14)
        Me.Controls.Add(Me.ListBox14_14)
        Me.Controls.Add(Me.ListBox13)
        Me.Controls.Add(Me.ListBox13_13)
        Me.Controls.Add(Me.ListBox12)
        Me.Controls.Add(Me.ListBox12_12)
        Me.Controls.Add(Me.ListBox11)
        Me.Controls.Add(Me.ListBox11_11)
        Me.Controls.Add(Me.ListBox10)
        Me.Controls.Add(Me.ListBox10_10)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.ListBox9_9)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox8_8)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.ListBox7_7)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.ListBox6_6)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox5_5)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox4_4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox3_3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox2_2)
        Me.Controls.Add(Me.ListBox1_1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پیش‌شماره"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
