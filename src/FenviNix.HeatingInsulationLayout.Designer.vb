Partial Class FenviNix
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenviNix))
        Me.ProdOP.Location = New System.Drawing.Point(104, 71)
        Me.ProdOP.Name = "ProdOP"
        Me.ProdOP.ReadOnly = True
        Me.ProdOP.Size = New System.Drawing.Size(48, 20)
        Me.ProdOP.TabIndex = 0
        Me.ProdOP.TabStop = False
        Me.ProdOP.Tag = "<A1>"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(0, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Параметры"
        '
        'Punkt
        '
        Me.Punkt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Punkt.DataSource = Me.DKlimat
        Me.Punkt.DisplayMember = "Punkt"
        Me.Punkt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Punkt.FormattingEnabled = True
        Me.Punkt.Location = New System.Drawing.Point(104, 45)
        Me.Punkt.Name = "Punkt"
        Me.Punkt.Size = New System.Drawing.Size(142, 21)
        Me.Punkt.TabIndex = 101
        Me.Punkt.Tag = "(gsop)"
        '
        'Oblast
        '
        Me.Oblast.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oblast.DataSource = Me.Dregions
        Me.Oblast.DisplayMember = "Region"
        Me.Oblast.ValueMember = "index"
        Me.Oblast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Oblast.FormattingEnabled = True
        Me.Oblast.Location = New System.Drawing.Point(104, 19)
        Me.Oblast.Name = "Oblast"
        Me.Oblast.Size = New System.Drawing.Size(142, 21)
        Me.Oblast.TabIndex = 100
        '
        'OutTxt10
        '
        Me.OutTxt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt10.Location = New System.Drawing.Point(500, 98)
        Me.OutTxt10.Name = "OutTxt10"
        Me.OutTxt10.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt10.TabIndex = 0
        Me.OutTxt10.TabStop = False
        Me.OutTxt10.Tag = "<D1>"
        '
        'OutTxt9
        '
        Me.OutTxt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt9.Location = New System.Drawing.Point(423, 114)
        Me.OutTxt9.Name = "OutTxt9"
        Me.OutTxt9.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt9.TabIndex = 0
        Me.OutTxt9.TabStop = False
        Me.OutTxt9.Tag = "<C4>"
        '
        'OutTxt5
        '
        Me.OutTxt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt5.Location = New System.Drawing.Point(352, 115)
        Me.OutTxt5.Name = "OutTxt5"
        Me.OutTxt5.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt5.TabIndex = 0
        Me.OutTxt5.TabStop = False
        Me.OutTxt5.Tag = "<B4>"
        '
        'OutTxt8
        '
        Me.OutTxt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt8.Location = New System.Drawing.Point(423, 90)
        Me.OutTxt8.Name = "OutTxt8"
        Me.OutTxt8.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt8.TabIndex = 0
        Me.OutTxt8.TabStop = False
        Me.OutTxt8.Tag = "<C3>"
        '
        'OutTxt4
        '
        Me.OutTxt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt4.Location = New System.Drawing.Point(352, 91)
        Me.OutTxt4.Name = "OutTxt4"
        Me.OutTxt4.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt4.TabIndex = 0
        Me.OutTxt4.TabStop = False
        Me.OutTxt4.Tag = "<B3>"
        '
        'OutTxt7
        '
        Me.OutTxt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt7.Location = New System.Drawing.Point(423, 66)
        Me.OutTxt7.Name = "OutTxt7"
        Me.OutTxt7.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt7.TabIndex = 0
        Me.OutTxt7.TabStop = False
        Me.OutTxt7.Tag = "<C2>"
        '
        'OutTxt3
        '
        Me.OutTxt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt3.Location = New System.Drawing.Point(352, 67)
        Me.OutTxt3.Name = "OutTxt3"
        Me.OutTxt3.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt3.TabIndex = 0
        Me.OutTxt3.TabStop = False
        Me.OutTxt3.Tag = "<B2>"
        '
        'OutTxt6
        '
        Me.OutTxt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt6.Location = New System.Drawing.Point(423, 42)
        Me.OutTxt6.Name = "OutTxt6"
        Me.OutTxt6.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt6.TabIndex = 0
        Me.OutTxt6.TabStop = False
        Me.OutTxt6.Tag = "<C1>[tpsten]"
        '
        'OutTxt2
        '
        Me.OutTxt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt2.Location = New System.Drawing.Point(352, 43)
        Me.OutTxt2.Name = "OutTxt2"
        Me.OutTxt2.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt2.TabIndex = 0
        Me.OutTxt2.TabStop = False
        Me.OutTxt2.Tag = "<B1>"
        '
        'OutTxt1
        '
        Me.OutTxt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt1.Location = New System.Drawing.Point(169, 110)
        Me.OutTxt1.Name = "OutTxt1"
        Me.OutTxt1.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt1.TabIndex = 0
        Me.OutTxt1.TabStop = False
        Me.OutTxt1.Tag = "<A4>"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(0, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Пункт (ближайший)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(411, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 36)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Удельная " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопроводность " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ограждений" & _
            " Вт/м²" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.Location = New System.Drawing.Point(239, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(175, 36)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Нормируемые значения сопротивления" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопередаче Rreq, м²×°С/Вт, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ограждающих конструкций" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Область/регион"
        '
        'Otoplen
        '
        Me.Otoplen.BackColor = System.Drawing.Color.Transparent
        Me.Otoplen.Controls.Add(Me.TrubaName)
        Me.Otoplen.Controls.Add(Me.Label25)
        Me.Otoplen.Controls.Add(Me.InTxt1)
        Me.Otoplen.Controls.Add(Me.InTxt13)
        Me.Otoplen.Controls.Add(Me.InTxt12)
        Me.Otoplen.Controls.Add(Me.InTxt11)
        Me.Otoplen.Controls.Add(Me.InTxt10)
        Me.Otoplen.Controls.Add(Me.Label27)
        Me.Otoplen.Controls.Add(Me.Label42)
        Me.Otoplen.Controls.Add(Me.Label41)
        Me.Otoplen.Controls.Add(Me.DopTPO)
        Me.Otoplen.Controls.Add(Me.OutTxt22)
        Me.Otoplen.Controls.Add(Me.OutTxt21)
        Me.Otoplen.Controls.Add(Me.ComboTrub)
        Me.Otoplen.Controls.Add(Me.OutTxt19)
        Me.Otoplen.Controls.Add(Me.OutTxt20)
        Me.Otoplen.Controls.Add(Me.OutTxt17)
        Me.Otoplen.Controls.Add(Me.OutTxt16)
        Me.Otoplen.Controls.Add(Me.OutTxt15)
        Me.Otoplen.Controls.Add(Me.OutTxt11)
        Me.Otoplen.Controls.Add(Me.OutTxt12)
        Me.Otoplen.Controls.Add(Me.OutTxt13)
        Me.Otoplen.Controls.Add(Me.OutTxt14)
        Me.Otoplen.Controls.Add(Me.Label47)
        Me.Otoplen.Controls.Add(Me.Label29)
        Me.Otoplen.Controls.Add(Me.Label46)
        Me.Otoplen.Controls.Add(Me.Label40)
        Me.Otoplen.Controls.Add(Me.Label38)
        Me.Otoplen.Controls.Add(Me.Label48)
        Me.Otoplen.Controls.Add(Me.Label34)
        Me.Otoplen.Controls.Add(Me.Label33)
        Me.Otoplen.Controls.Add(Me.Label32)
        Me.Otoplen.Controls.Add(Me.Label50)
        Me.Otoplen.Controls.Add(Me.Label49)
        Me.Otoplen.Controls.Add(Me.Label31)
        Me.Otoplen.Controls.Add(Me.Label28)
        Me.Otoplen.Controls.Add(Me.Label36)
        Me.Otoplen.Controls.Add(Me.Label30)
        Me.Otoplen.Controls.Add(Me.Label35)
        Me.Otoplen.Controls.Add(Me.Label43)
        Me.Otoplen.Controls.Add(Me.Label26)
        Me.Otoplen.Controls.Add(Me.Label45)
        Me.Otoplen.Controls.Add(Me.Label39)
        Me.Otoplen.Controls.Add(Me.Label37)
        Me.Otoplen.Controls.Add(Me.Label44)
        Me.Otoplen.Location = New System.Drawing.Point(15, 231)
        Me.Otoplen.Name = "Otoplen"
        Me.Otoplen.Size = New System.Drawing.Size(582, 148)
        Me.Otoplen.TabIndex = 12
        Me.Otoplen.Tag = "W_2"
        '
        'TrubaName
        '
        Me.TrubaName.BackColor = System.Drawing.Color.White
        Me.TrubaName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TrubaName.Location = New System.Drawing.Point(338, 95)
        Me.TrubaName.Name = "TrubaName"
        Me.TrubaName.ReadOnly = True
        Me.TrubaName.Size = New System.Drawing.Size(142, 20)
        Me.TrubaName.TabIndex = 0
        Me.TrubaName.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Green
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 18)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Отопление"
        '
        'InTxt1
        '
        Me.InTxt1.BackColor = System.Drawing.Color.Transparent
        Me.InTxt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt1.Location = New System.Drawing.Point(443, 69)
        Me.InTxt1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt1.Name = "InTxt1"
        Me.InTxt1.Size = New System.Drawing.Size(37, 22)
        Me.InTxt1.TabIndex = 105
        Me.InTxt1.Tag = "<C6>{100}(10/1000)[podbordot]"
        '
        'InTxt13
        '
        Me.InTxt13.BackColor = System.Drawing.Color.Transparent
        Me.InTxt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt13.Location = New System.Drawing.Point(418, 43)
        Me.InTxt13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt13.Name = "InTxt13"
        Me.InTxt13.Size = New System.Drawing.Size(42, 22)
        Me.InTxt13.TabIndex = 104
        Me.InTxt13.Tag = "<C2>{0}(0/1000)[podbordot]"
        '
        'InTxt12
        '
        Me.InTxt12.BackColor = System.Drawing.Color.Transparent
        Me.InTxt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt12.Location = New System.Drawing.Point(357, 43)
        Me.InTxt12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt12.Name = "InTxt12"
        Me.InTxt12.Size = New System.Drawing.Size(42, 22)
        Me.InTxt12.TabIndex = 103
        Me.InTxt12.Tag = "<C1>{1}(0,1/1000)[podbordot]"
        '
        'InTxt11
        '
        Me.InTxt11.BackColor = System.Drawing.Color.Transparent
        Me.InTxt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt11.Location = New System.Drawing.Point(278, 65)
        Me.InTxt11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt11.Name = "InTxt11"
        Me.InTxt11.Size = New System.Drawing.Size(42, 22)
        Me.InTxt11.TabIndex = 102
        Me.InTxt11.Tag = "<B2>{60}[rash_tep](30/80)"
        '
        'InTxt10
        '
        Me.InTxt10.BackColor = System.Drawing.Color.Transparent
        Me.InTxt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt10.Location = New System.Drawing.Point(278, 33)
        Me.InTxt10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt10.Name = "InTxt10"
        Me.InTxt10.Size = New System.Drawing.Size(42, 22)
        Me.InTxt10.TabIndex = 101
        Me.InTxt10.Tag = "<B1>{80}[rash_tep](40/130)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(334, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 24)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Ограничить удельные" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "потери трения на 1 м, Па"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.Location = New System.Drawing.Point(236, 94)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 13)
        Me.Label42.TabIndex = 22
        Me.Label42.Text = "Расход, м³/ч"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.Location = New System.Drawing.Point(218, 70)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 12)
        Me.Label41.TabIndex = 21
        Me.Label41.Text = "Обратка, °C"
        '
        'DopTPO
        '
        Me.DopTPO.BackColor = System.Drawing.Color.Transparent
        Me.DopTPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DopTPO.Location = New System.Drawing.Point(158, 65)
        Me.DopTPO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DopTPO.Name = "DopTPO"
        Me.DopTPO.Size = New System.Drawing.Size(42, 22)
        Me.DopTPO.TabIndex = 100
        Me.DopTPO.Tag = "<A7>{0}(0/10000)[ov_itog]"
        '
        'OutTxt22
        '
        Me.OutTxt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OutTxt22.Location = New System.Drawing.Point(494, 115)
        Me.OutTxt22.Name = "OutTxt22"
        Me.OutTxt22.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt22.TabIndex = 0
        Me.OutTxt22.TabStop = False
        Me.OutTxt22.Tag = "<C5>"
        '
        'OutTxt21
        '
        Me.OutTxt21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt21.Location = New System.Drawing.Point(493, 77)
        Me.OutTxt21.Name = "OutTxt21"
        Me.OutTxt21.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt21.TabIndex = 0
        Me.OutTxt21.TabStop = False
        Me.OutTxt21.Tag = "<C4>"
        '
        'ComboTrub
        '
        Me.ComboTrub.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboTrub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrub.DropDownWidth = 250
        Me.ComboTrub.FormattingEnabled = True
        Me.ComboTrub.Items.AddRange(New Object() {"пластик (стандарт) DIN 8077/78", "стальные водогазопроводные ГОСТ 3262-75*", "стальные прямошовные ГОСТ 10704-91 "})
        Me.ComboTrub.Location = New System.Drawing.Point(338, 119)
        Me.ComboTrub.Name = "ComboTrub"
        Me.ComboTrub.Size = New System.Drawing.Size(142, 21)
        Me.ComboTrub.TabIndex = 106
        Me.ComboTrub.Tag = ""
        '
        'OutTxt19
        '
        Me.OutTxt19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt19.Location = New System.Drawing.Point(492, 41)
        Me.OutTxt19.Name = "OutTxt19"
        Me.OutTxt19.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt19.TabIndex = 0
        Me.OutTxt19.TabStop = False
        Me.OutTxt19.Tag = "<C3>"
        '
        'OutTxt20
        '
        Me.OutTxt20.BackColor = System.Drawing.Color.Yellow
        Me.OutTxt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OutTxt20.Location = New System.Drawing.Point(241, 110)
        Me.OutTxt20.Name = "OutTxt20"
        Me.OutTxt20.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt20.TabIndex = 0
        Me.OutTxt20.TabStop = False
        Me.OutTxt20.Tag = "<B3>[podbordot]"
        '
        'OutTxt17
        '
        Me.OutTxt17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt17.Location = New System.Drawing.Point(149, 109)
        Me.OutTxt17.Name = "OutTxt17"
        Me.OutTxt17.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt17.TabIndex = 0
        Me.OutTxt17.TabStop = False
        Me.OutTxt17.Tag = "<A8>[rash_tep]"
        '
        'OutTxt16
        '
        Me.OutTxt16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt16.Location = New System.Drawing.Point(75, 114)
        Me.OutTxt16.Name = "OutTxt16"
        Me.OutTxt16.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt16.TabIndex = 0
        Me.OutTxt16.TabStop = False
        Me.OutTxt16.Tag = "<A6>[ov_itog]"
        '
        'OutTxt15
        '
        Me.OutTxt15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt15.Location = New System.Drawing.Point(75, 76)
        Me.OutTxt15.Name = "OutTxt15"
        Me.OutTxt15.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt15.TabIndex = 0
        Me.OutTxt15.TabStop = False
        Me.OutTxt15.Tag = "<A5>"
        '
        'OutTxt11
        '
        Me.OutTxt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt11.Location = New System.Drawing.Point(75, 39)
        Me.OutTxt11.Name = "OutTxt11"
        Me.OutTxt11.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt11.TabIndex = 0
        Me.OutTxt11.TabStop = False
        Me.OutTxt11.Tag = "<A4>"
        '
        'OutTxt12
        '
        Me.OutTxt12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt12.Location = New System.Drawing.Point(8, 114)
        Me.OutTxt12.Name = "OutTxt12"
        Me.OutTxt12.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt12.TabIndex = 0
        Me.OutTxt12.TabStop = False
        Me.OutTxt12.Tag = "<A3>"
        '
        'OutTxt13
        '
        Me.OutTxt13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt13.Location = New System.Drawing.Point(8, 76)
        Me.OutTxt13.Name = "OutTxt13"
        Me.OutTxt13.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt13.TabIndex = 0
        Me.OutTxt13.TabStop = False
        Me.OutTxt13.Tag = "<A2>"
        '
        'OutTxt14
        '
        Me.OutTxt14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt14.Location = New System.Drawing.Point(7, 39)
        Me.OutTxt14.Name = "OutTxt14"
        Me.OutTxt14.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt14.TabIndex = 0
        Me.OutTxt14.TabStop = False
        Me.OutTxt14.Tag = "<A1>"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(422, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 12)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "ƩКМС"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(356, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 12)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Длина, м"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(461, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(110, 26)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "Потери давления" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "в трубе, Па"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.Location = New System.Drawing.Point(140, 90)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 13)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "=Расчетные"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(147, 47)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(63, 13)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "+Дополн."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(500, 102)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 13)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "Общие"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(76, 100)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 13)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "Общие"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(64, 63)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 12)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "Приток воздуха"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(58, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(81, 12)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "Через окна/двери"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(489, 65)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 12)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "Местные сопр."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.Location = New System.Drawing.Point(505, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 12)
        Me.Label49.TabIndex = 13
        Me.Label49.Text = "Трение"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 100)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 12)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Через пол"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(0, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 12)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Через потолок"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(220, 37)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 12)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "Подача, °C"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 12)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Через стены"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.Location = New System.Drawing.Point(224, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 26)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Параметры" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплоносителя" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(352, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(103, 26)
        Me.Label43.TabIndex = 6
        Me.Label43.Text = "Подбор сечения" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "трубопровода"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(140, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 26)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Тепловые" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "потери, кВт"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(273, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 13)
        Me.Label45.TabIndex = 13
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(139, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 134)
        Me.Label39.TabIndex = 13
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(332, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(240, 142)
        Me.Label37.TabIndex = 13
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(273, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 13)
        Me.Label44.TabIndex = 13
        '
        'Teploizol
        '
        Me.Teploizol.BackColor = System.Drawing.Color.Transparent
        Me.Teploizol.Controls.Add(Me.Label72)
        Me.Teploizol.Controls.Add(Me.OutTxt24)
        Me.Teploizol.Controls.Add(Me.TolTI)
        Me.Teploizol.Controls.Add(Me.KTTIs)
        Me.Teploizol.Controls.Add(Me.ComboTIs)
        Me.Teploizol.Controls.Add(Me.ComboTI)
        Me.Teploizol.Controls.Add(Me.ButPodbTI)
        Me.Teploizol.Controls.Add(Me.Label53)
        Me.Teploizol.Controls.Add(Me.Label58)
        Me.Teploizol.Controls.Add(Me.Label67)
        Me.Teploizol.Controls.Add(Me.Label66)
        Me.Teploizol.Controls.Add(Me.Label65)
        Me.Teploizol.Controls.Add(Me.Label60)
        Me.Teploizol.Controls.Add(Me.TolVO)
        Me.Teploizol.Controls.Add(Me.TolNK)
        Me.Teploizol.Controls.Add(Me.TolNO)
        Me.Teploizol.Controls.Add(Me.Label64)
        Me.Teploizol.Controls.Add(Me.OutTxt18)
        Me.Teploizol.Controls.Add(Me.Label63)
        Me.Teploizol.Controls.Add(Me.KTVOs)
        Me.Teploizol.Controls.Add(Me.KTNKs)
        Me.Teploizol.Controls.Add(Me.KTNOs)
        Me.Teploizol.Controls.Add(Me.Label62)
        Me.Teploizol.Controls.Add(Me.Label61)
        Me.Teploizol.Controls.Add(Me.Label57)
        Me.Teploizol.Controls.Add(Me.Label56)
        Me.Teploizol.Controls.Add(Me.Label55)
        Me.Teploizol.Controls.Add(Me.RasNarTI)
        Me.Teploizol.Controls.Add(Me.ComboVOs)
        Me.Teploizol.Controls.Add(Me.ComboNKs)
        Me.Teploizol.Controls.Add(Me.ComboNOs)
        Me.Teploizol.Controls.Add(Me.OutTxt23)
        Me.Teploizol.Controls.Add(Me.Label68)
        Me.Teploizol.Controls.Add(Me.Label59)
        Me.Teploizol.Controls.Add(Me.LabPodbTI)
        Me.Teploizol.Controls.Add(Me.Label69)
        Me.Teploizol.Location = New System.Drawing.Point(15, 231)
        Me.Teploizol.Name = "Teploizol"
        Me.Teploizol.Size = New System.Drawing.Size(582, 148)
        Me.Teploizol.TabIndex = 13
        Me.Teploizol.Tag = "W_3"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(492, 83)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(86, 36)
        Me.Label72.TabIndex = 26
        Me.Label72.Text = "Удельная " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопроводность " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ограждения Вт/м²" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OutTxt24
        '
        Me.OutTxt24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OutTxt24.Location = New System.Drawing.Point(505, 119)
        Me.OutTxt24.Name = "OutTxt24"
        Me.OutTxt24.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt24.TabIndex = 0
        Me.OutTxt24.TabStop = False
        Me.OutTxt24.Tag = "<D2>"
        '
        'TolTI
        '
        Me.TolTI.BackColor = System.Drawing.Color.Transparent
        Me.TolTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TolTI.Location = New System.Drawing.Point(445, 69)
        Me.TolTI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TolTI.Name = "TolTI"
        Me.TolTI.Size = New System.Drawing.Size(42, 22)
        Me.TolTI.TabIndex = 104
        Me.TolTI.Tag = "<C2>{50}(5/1000)[rteploizol]"
        '
        'KTTIs
        '
        Me.KTTIs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KTTIs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewKK2, "TeploprovB", True))
        Me.KTTIs.Location = New System.Drawing.Point(397, 70)
        Me.KTTIs.Name = "KTTIs"
        Me.KTTIs.ReadOnly = True
        Me.KTTIs.Size = New System.Drawing.Size(43, 20)
        Me.KTTIs.TabIndex = 0
        Me.KTTIs.TabStop = False
        Me.KTTIs.Tag = "<B2>"
        '
        'ComboTIs
        '
        Me.ComboTIs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboTIs.DataSource = Me.ViewKK2
        Me.ComboTIs.DisplayMember = "Nazvanie"
        Me.ComboTIs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTIs.DropDownWidth = 300
        Me.ComboTIs.FormattingEnabled = True
        Me.ComboTIs.Location = New System.Drawing.Point(249, 70)
        Me.ComboTIs.Name = "ComboTIs"
        Me.ComboTIs.Size = New System.Drawing.Size(142, 21)
        Me.ComboTIs.TabIndex = 103
        Me.ComboTIs.Tag = ""
        '
        'ComboTI
        '
        Me.ComboTI.BackColor = System.Drawing.Color.White
        Me.ComboTI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboTI.ForeColor = System.Drawing.Color.Green
        Me.ComboTI.FormattingEnabled = True
        Me.ComboTI.Items.AddRange(New Object() {"стен", "пола", "потолка"})
        Me.ComboTI.Location = New System.Drawing.Point(128, 0)
        Me.ComboTI.Name = "ComboTI"
        Me.ComboTI.Size = New System.Drawing.Size(142, 26)
        Me.ComboTI.TabIndex = 100
        Me.ComboTI.Tag = ""
        '
        'ButPodbTI
        '
        Me.ButPodbTI.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ButPodbTI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButPodbTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButPodbTI.ForeColor = System.Drawing.Color.Black
        Me.ButPodbTI.Location = New System.Drawing.Point(498, 62)
        Me.ButPodbTI.Name = "ButPodbTI"
        Me.ButPodbTI.Size = New System.Drawing.Size(75, 21)
        Me.ButPodbTI.TabIndex = 109
        Me.ButPodbTI.Text = "<<< Подбор"
        Me.ButPodbTI.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Green
        Me.Label53.Location = New System.Drawing.Point(-1, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 18)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "Теплоизоляция"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.Location = New System.Drawing.Point(380, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 36)
        Me.Label58.TabIndex = 9
        Me.Label58.Text = "Коэффициент " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопровод-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ности Вт∙м2/˚С"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.Location = New System.Drawing.Point(446, 10)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 24)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "Толщина" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "мм"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(290, 28)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(57, 13)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "Материал"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(169, 25)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(68, 13)
        Me.Label65.TabIndex = 9
        Me.Label65.Text = "Назначение"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.Location = New System.Drawing.Point(94, 23)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(66, 24)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "Схема" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ограждения"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TolVO
        '
        Me.TolVO.BackColor = System.Drawing.Color.Transparent
        Me.TolVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TolVO.Location = New System.Drawing.Point(445, 121)
        Me.TolVO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TolVO.Name = "TolVO"
        Me.TolVO.Size = New System.Drawing.Size(42, 22)
        Me.TolVO.TabIndex = 108
        Me.TolVO.Tag = "<C4>{20}(1/500)[rteploizol]"
        '
        'TolNK
        '
        Me.TolNK.BackColor = System.Drawing.Color.Transparent
        Me.TolNK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TolNK.Location = New System.Drawing.Point(445, 96)
        Me.TolNK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TolNK.Name = "TolNK"
        Me.TolNK.Size = New System.Drawing.Size(42, 22)
        Me.TolNK.TabIndex = 105
        Me.TolNK.Tag = "<C3>{330}(5/3000)[rteploizol]"
        '
        'TolNO
        '
        Me.TolNO.BackColor = System.Drawing.Color.Transparent
        Me.TolNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TolNO.Location = New System.Drawing.Point(445, 42)
        Me.TolNO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TolNO.Name = "TolNO"
        Me.TolNO.Size = New System.Drawing.Size(42, 22)
        Me.TolNO.TabIndex = 102
        Me.TolNO.Tag = "<C1>{20}(1/500)[rteploizol]"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(191, 119)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(55, 24)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Внутренняя" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "облицовка"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OutTxt18
        '
        Me.OutTxt18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt18.Location = New System.Drawing.Point(13, 117)
        Me.OutTxt18.Name = "OutTxt18"
        Me.OutTxt18.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt18.TabIndex = 0
        Me.OutTxt18.TabStop = False
        Me.OutTxt18.Tag = "<A2>"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.Location = New System.Drawing.Point(187, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(59, 24)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "Несущая" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "конструкция"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'KTVOs
        '
        Me.KTVOs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KTVOs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewKK4, "TeploprovB", True))
        Me.KTVOs.Location = New System.Drawing.Point(397, 121)
        Me.KTVOs.Name = "KTVOs"
        Me.KTVOs.ReadOnly = True
        Me.KTVOs.Size = New System.Drawing.Size(43, 20)
        Me.KTVOs.TabIndex = 0
        Me.KTVOs.TabStop = False
        Me.KTVOs.Tag = "<B4>"
        '
        'KTNKs
        '
        Me.KTNKs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KTNKs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewKK3, "TeploprovB", True))
        Me.KTNKs.Location = New System.Drawing.Point(397, 97)
        Me.KTNKs.Name = "KTNKs"
        Me.KTNKs.ReadOnly = True
        Me.KTNKs.Size = New System.Drawing.Size(43, 20)
        Me.KTNKs.TabIndex = 0
        Me.KTNKs.TabStop = False
        Me.KTNKs.Tag = "<B3>"
        '
        'KTNOs
        '
        Me.KTNOs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KTNOs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewKK1, "TeploprovB", True))
        Me.KTNOs.Location = New System.Drawing.Point(397, 43)
        Me.KTNOs.Name = "KTNOs"
        Me.KTNOs.ReadOnly = True
        Me.KTNOs.Size = New System.Drawing.Size(43, 20)
        Me.KTNOs.TabIndex = 0
        Me.KTNOs.TabStop = False
        Me.KTNOs.Tag = "<B1>"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.Location = New System.Drawing.Point(194, 65)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(46, 24)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Тепловая" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "изоляция"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.Location = New System.Drawing.Point(192, 39)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(51, 24)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Наружная" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "облицовка"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(2, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 24)
        Me.Label57.TabIndex = 9
        Me.Label57.Text = "Расчетная наружная" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "температура ОП, °C"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Image = CType(resources.GetObject("Label56.Image"), System.Drawing.Image)
        Me.Label56.Location = New System.Drawing.Point(161, 35)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 118)
        Me.Label56.TabIndex = 13
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.Image = CType(resources.GetObject("Label55.Image"), System.Drawing.Image)
        Me.Label55.Location = New System.Drawing.Point(90, 39)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 118)
        Me.Label55.TabIndex = 13
        '
        'RasNarTI
        '
        Me.RasNarTI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RasNarTI.Location = New System.Drawing.Point(21, 48)
        Me.RasNarTI.Name = "RasNarTI"
        Me.RasNarTI.ReadOnly = True
        Me.RasNarTI.Size = New System.Drawing.Size(48, 20)
        Me.RasNarTI.TabIndex = 0
        Me.RasNarTI.TabStop = False
        Me.RasNarTI.Tag = "<A1>"
        '
        'ComboVOs
        '
        Me.ComboVOs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboVOs.DataSource = Me.ViewKK4
        Me.ComboVOs.DisplayMember = "Nazvanie"
        Me.ComboVOs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVOs.DropDownWidth = 300
        Me.ComboVOs.FormattingEnabled = True
        Me.ComboVOs.Location = New System.Drawing.Point(249, 121)
        Me.ComboVOs.Name = "ComboVOs"
        Me.ComboVOs.Size = New System.Drawing.Size(142, 21)
        Me.ComboVOs.TabIndex = 107
        Me.ComboVOs.Tag = ""
        '
        'ComboNKs
        '
        Me.ComboNKs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboNKs.DataSource = Me.ViewKK3
        Me.ComboNKs.DisplayMember = "Nazvanie"
        Me.ComboNKs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNKs.DropDownWidth = 300
        Me.ComboNKs.FormattingEnabled = True
    End Sub

End Class
