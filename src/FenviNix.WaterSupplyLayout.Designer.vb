Partial Public Class FenviNix
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'ComboNKs
        '
        Me.ComboNKs.Location = New System.Drawing.Point(249, 96)
        Me.ComboNKs.Name = "ComboNKs"
        Me.ComboNKs.Size = New System.Drawing.Size(142, 21)
        Me.ComboNKs.TabIndex = 105
        Me.ComboNKs.Tag = ""
        '
        'ComboNOs
        '
        Me.ComboNOs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboNOs.DataSource = Me.ViewKK1
        Me.ComboNOs.DisplayMember = "Nazvanie"
        Me.ComboNOs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNOs.DropDownWidth = 300
        Me.ComboNOs.FormattingEnabled = True
        Me.ComboNOs.Location = New System.Drawing.Point(249, 43)
        Me.ComboNOs.Name = "ComboNOs"
        Me.ComboNOs.Size = New System.Drawing.Size(142, 21)
        Me.ComboNOs.TabIndex = 101
        Me.ComboNOs.Tag = ""
        '
        'OutTxt23
        '
        Me.OutTxt23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OutTxt23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OutTxt23.Location = New System.Drawing.Point(505, 36)
        Me.OutTxt23.Name = "OutTxt23"
        Me.OutTxt23.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt23.TabIndex = 0
        Me.OutTxt23.TabStop = False
        Me.OutTxt23.Tag = "<D1>"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(499, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(77, 36)
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "Расч.сопротивл." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопередаче " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rreq, м²×°С/Вт" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(9, 68)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(72, 48)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "Нормируемое" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сопротивление" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "теплопередаче " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rreq, м²×°С/Вт" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabPodbTI
        '
        Me.LabPodbTI.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LabPodbTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabPodbTI.Location = New System.Drawing.Point(489, 62)
        Me.LabPodbTI.Name = "LabPodbTI"
        Me.LabPodbTI.Size = New System.Drawing.Size(88, 24)
        Me.LabPodbTI.TabIndex = 13
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.Location = New System.Drawing.Point(246, 66)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(245, 28)
        Me.Label69.TabIndex = 13
        '
        'Vodoprovod
        '
        Me.Vodoprovod.BackColor = System.Drawing.Color.Transparent
        Me.Vodoprovod.Controls.Add(Me.RadioProtok)
        Me.Vodoprovod.Controls.Add(Me.RadioBoiler)
        Me.Vodoprovod.Controls.Add(Me.TabVoda)
        Me.Vodoprovod.Controls.Add(Me.ComboVodZdan)
        Me.Vodoprovod.Controls.Add(Me.Label79)
        Me.Vodoprovod.Controls.Add(Me.Label78)
        Me.Vodoprovod.Controls.Add(Me.Label77)
        Me.Vodoprovod.Controls.Add(Me.Label83)
        Me.Vodoprovod.Controls.Add(Me.Label80)
        Me.Vodoprovod.Controls.Add(Me.Label76)
        Me.Vodoprovod.Controls.Add(Me.Label84)
        Me.Vodoprovod.Controls.Add(Me.Label75)
        Me.Vodoprovod.Controls.Add(Me.Label74)
        Me.Vodoprovod.Controls.Add(Me.InTxt18)
        Me.Vodoprovod.Controls.Add(Me.InTxt17)
        Me.Vodoprovod.Controls.Add(Me.InTxt14)
        Me.Vodoprovod.Controls.Add(Me.OChPVOg)
        Me.Vodoprovod.Controls.Add(Me.OChPVO)
        Me.Vodoprovod.Controls.Add(Me.KolPotrVO)
        Me.Vodoprovod.Controls.Add(Me.Label96)
        Me.Vodoprovod.Controls.Add(Me.Label97)
        Me.Vodoprovod.Controls.Add(Me.TextPotreb)
        Me.Vodoprovod.Location = New System.Drawing.Point(15, 231)
        Me.Vodoprovod.Name = "Vodoprovod"
        Me.Vodoprovod.Size = New System.Drawing.Size(582, 148)
        Me.Vodoprovod.TabIndex = 16
        Me.Vodoprovod.Tag = "W_4"
        '
        'RadioProtok
        '
        Me.RadioProtok.AutoSize = True
        Me.RadioProtok.Location = New System.Drawing.Point(193, 128)
        Me.RadioProtok.Name = "RadioProtok"
        Me.RadioProtok.Size = New System.Drawing.Size(81, 17)
        Me.RadioProtok.TabIndex = 108
        Me.RadioProtok.TabStop = True
        Me.RadioProtok.Text = "Проточный"
        Me.RadioProtok.UseVisualStyleBackColor = True
        '
        'RadioBoiler
        '
        Me.RadioBoiler.AutoSize = True
        Me.RadioBoiler.Checked = True
        Me.RadioBoiler.Location = New System.Drawing.Point(128, 128)
        Me.RadioBoiler.Name = "RadioBoiler"
        Me.RadioBoiler.Size = New System.Drawing.Size(62, 17)
        Me.RadioBoiler.TabIndex = 107
        Me.RadioBoiler.TabStop = True
        Me.RadioBoiler.Text = "Бойлер"
        Me.RadioBoiler.UseVisualStyleBackColor = True
        '
        'TabVoda
        '
        Me.TabVoda.Controls.Add(Me.TabRash)
        Me.TabVoda.Controls.Add(Me.TabNagr)
        Me.TabVoda.Controls.Add(Me.TabTrub)
        Me.TabVoda.Location = New System.Drawing.Point(286, 3)
        Me.TabVoda.Name = "TabVoda"
        Me.TabVoda.SelectedIndex = 0
        Me.TabVoda.Size = New System.Drawing.Size(295, 147)
        Me.TabVoda.TabIndex = 118
        '
        'TabRash
        '
        Me.TabRash.Controls.Add(Me.OutTxt28)
        Me.TabRash.Controls.Add(Me.OutTxt27)
        Me.TabRash.Controls.Add(Me.OutTxt37)
        Me.TabRash.Controls.Add(Me.OutTxt36)
        Me.TabRash.Controls.Add(Me.OutTxt34)
        Me.TabRash.Controls.Add(Me.OutTxt33)
        Me.TabRash.Controls.Add(Me.OutTxt31)
        Me.TabRash.Controls.Add(Me.OutTxt30)
        Me.TabRash.Controls.Add(Me.OutTxt35)
        Me.TabRash.Controls.Add(Me.OutTxt32)
        Me.TabRash.Controls.Add(Me.OutTxt29)
        Me.TabRash.Controls.Add(Me.OutTxt26)
        Me.TabRash.Controls.Add(Me.Label87)
        Me.TabRash.Controls.Add(Me.Label90)
        Me.TabRash.Controls.Add(Me.Label91)
        Me.TabRash.Controls.Add(Me.Label93)
        Me.TabRash.Controls.Add(Me.Label94)
        Me.TabRash.Controls.Add(Me.Label98)
        Me.TabRash.Controls.Add(Me.Label92)
        Me.TabRash.Controls.Add(Me.Label89)
        Me.TabRash.Controls.Add(Me.Label88)
        Me.TabRash.Controls.Add(Me.Label86)
        Me.TabRash.Controls.Add(Me.Label95)
        Me.TabRash.Controls.Add(Me.Label85)
        Me.TabRash.Location = New System.Drawing.Point(4, 22)
        Me.TabRash.Name = "TabRash"
        Me.TabRash.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRash.Size = New System.Drawing.Size(287, 121)
        Me.TabRash.TabIndex = 0
        Me.TabRash.Text = "Расходы"
        Me.TabRash.UseVisualStyleBackColor = True
        '
        'OutTxt28
        '
        Me.OutTxt28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt28.Location = New System.Drawing.Point(38, 91)
        Me.OutTxt28.Name = "OutTxt28"
        Me.OutTxt28.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt28.TabIndex = 0
        Me.OutTxt28.TabStop = False
        Me.OutTxt28.Tag = "<B3>"
        '
        'OutTxt27
        '
        Me.OutTxt27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutTxt27.Location = New System.Drawing.Point(38, 63)
        Me.OutTxt27.Name = "OutTxt27"
        Me.OutTxt27.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt27.TabIndex = 0
        Me.OutTxt27.TabStop = False
        Me.OutTxt27.Tag = "<B2>"
        '
        'OutTxt37
        '
        Me.OutTxt37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt37.Location = New System.Drawing.Point(227, 91)
        Me.OutTxt37.Name = "OutTxt37"
        Me.OutTxt37.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt37.TabIndex = 0
        Me.OutTxt37.TabStop = False
        Me.OutTxt37.Tag = "<E3>"
        '
        'OutTxt36
        '
        Me.OutTxt36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt36.Location = New System.Drawing.Point(164, 91)
        Me.OutTxt36.Name = "OutTxt36"
        Me.OutTxt36.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt36.TabIndex = 0
        Me.OutTxt36.TabStop = False
        Me.OutTxt36.Tag = "<D3>"
        '
        'OutTxt34
        '
        Me.OutTxt34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutTxt34.Location = New System.Drawing.Point(227, 63)
        Me.OutTxt34.Name = "OutTxt34"
        Me.OutTxt34.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt34.TabIndex = 0
        Me.OutTxt34.TabStop = False
        Me.OutTxt34.Tag = "<E2>"
        '
        'OutTxt33
        '
        Me.OutTxt33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutTxt33.Location = New System.Drawing.Point(164, 63)
        Me.OutTxt33.Name = "OutTxt33"
        Me.OutTxt33.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt33.TabIndex = 0
        Me.OutTxt33.TabStop = False
        Me.OutTxt33.Tag = "<D2>"
        '
        'OutTxt31
        '
        Me.OutTxt31.BackColor = System.Drawing.Color.Silver
        Me.OutTxt31.Location = New System.Drawing.Point(227, 35)
        Me.OutTxt31.Name = "OutTxt31"
        Me.OutTxt31.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt31.TabIndex = 0
        Me.OutTxt31.TabStop = False
        Me.OutTxt31.Tag = "<E1>"
        '
        'OutTxt30
        '
        Me.OutTxt30.BackColor = System.Drawing.Color.Silver
        Me.OutTxt30.Location = New System.Drawing.Point(164, 35)
        Me.OutTxt30.Name = "OutTxt30"
        Me.OutTxt30.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt30.TabIndex = 0
        Me.OutTxt30.TabStop = False
        Me.OutTxt30.Tag = "<D1>"
        '
        'OutTxt35
        '
        Me.OutTxt35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt35.Location = New System.Drawing.Point(101, 91)
        Me.OutTxt35.Name = "OutTxt35"
        Me.OutTxt35.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt35.TabIndex = 0
        Me.OutTxt35.TabStop = False
        Me.OutTxt35.Tag = "<C3>"
        '
        'OutTxt32
        '
        Me.OutTxt32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OutTxt32.Location = New System.Drawing.Point(101, 63)
        Me.OutTxt32.Name = "OutTxt32"
        Me.OutTxt32.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt32.TabIndex = 0
        Me.OutTxt32.TabStop = False
        Me.OutTxt32.Tag = "<C2>"
        '
        'OutTxt29
        '
        Me.OutTxt29.BackColor = System.Drawing.Color.Silver
        Me.OutTxt29.Location = New System.Drawing.Point(101, 35)
        Me.OutTxt29.Name = "OutTxt29"
        Me.OutTxt29.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt29.TabIndex = 0
        Me.OutTxt29.TabStop = False
        Me.OutTxt29.Tag = "<C1>"
        '
        'OutTxt26
        '
        Me.OutTxt26.BackColor = System.Drawing.Color.Silver
        Me.OutTxt26.Location = New System.Drawing.Point(38, 35)
        Me.OutTxt26.Name = "OutTxt26"
        Me.OutTxt26.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt26.TabIndex = 0
        Me.OutTxt26.TabStop = False
        Me.OutTxt26.Tag = "<B1>"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Red
        Me.Label87.Location = New System.Drawing.Point(3, 89)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(31, 26)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "Гор." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "вода"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label90.Location = New System.Drawing.Point(232, 22)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(51, 13)
        Me.Label90.TabIndex = 7
        Me.Label90.Text = "м³/сутки"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label91.Location = New System.Drawing.Point(173, 22)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(40, 13)
        Me.Label91.TabIndex = 7
        Me.Label91.Text = "м³/час"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label93.Location = New System.Drawing.Point(157, -2)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(75, 24)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "Максимальн." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "часовой"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label94.Location = New System.Drawing.Point(232, -2)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(54, 24)
        Me.Label94.TabIndex = 7
        Me.Label94.Text = "Средний" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "суточный"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.Location = New System.Drawing.Point(35, 5)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(63, 12)
        Me.Label98.TabIndex = 7
        Me.Label98.Text = "Секундный"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label92.Location = New System.Drawing.Point(106, -2)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(49, 24)
        Me.Label92.TabIndex = 7
        Me.Label92.Text = "Средний" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "часовой"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label89.Location = New System.Drawing.Point(111, 22)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 13)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "м³/час"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label88.Location = New System.Drawing.Point(42, 19)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(53, 13)
        Me.Label88.TabIndex = 7
        Me.Label88.Text = "литр/сек"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(4, 61)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(31, 26)
        Me.Label86.TabIndex = 7
        Me.Label86.Text = "Хол." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "вода"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label95.Location = New System.Drawing.Point(5, 46)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(32, 13)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "в т.ч."
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.Location = New System.Drawing.Point(3, 33)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(37, 13)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "Общ."
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabNagr
        '
        Me.TabNagr.Controls.Add(Me.Label102)
        Me.TabNagr.Controls.Add(Me.Label110)
        Me.TabNagr.Controls.Add(Me.Label100)
        Me.TabNagr.Controls.Add(Me.Label101)
        Me.TabNagr.Controls.Add(Me.Label99)
        Me.TabNagr.Controls.Add(Me.Label103)
        Me.TabNagr.Controls.Add(Me.W_BOILER)
        Me.TabNagr.Controls.Add(Me.TN_GVS_SR)
        Me.TabNagr.Controls.Add(Me.TN_GVS_MAX)
        Me.TabNagr.Controls.Add(Me.InTxt21)
        Me.TabNagr.Controls.Add(Me.TN_GVS)
        Me.TabNagr.Location = New System.Drawing.Point(4, 22)
        Me.TabNagr.Name = "TabNagr"
        Me.TabNagr.Padding = New System.Windows.Forms.Padding(3)
        Me.TabNagr.Size = New System.Drawing.Size(287, 121)
        Me.TabNagr.TabIndex = 1
        Me.TabNagr.Text = "Нагрузки"
        Me.TabNagr.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label102.Location = New System.Drawing.Point(133, 2)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(149, 36)
        Me.Label102.TabIndex = 18
        Me.Label102.Text = "Мощность теплогенератора" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "используемая для ГВС" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ввести), кВт"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label110.Location = New System.Drawing.Point(16, 1)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(91, 24)
        Me.Label110.TabIndex = 18
        Me.Label110.Text = "Теплопотери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "циркуляции, кВт"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label100.Location = New System.Drawing.Point(13, 49)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(106, 24)
        Me.Label100.TabIndex = 18
        Me.Label100.Text = "Тепловая нагрузка " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ГВС, кВт"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label101.Location = New System.Drawing.Point(77, 71)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 12)
        Me.Label101.TabIndex = 18
        Me.Label101.Text = "средняя"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.Location = New System.Drawing.Point(3, 71)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(68, 12)
        Me.Label99.TabIndex = 18
        Me.Label99.Text = "максимальная"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label103.Location = New System.Drawing.Point(154, 70)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(103, 12)
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Объем бойлера, м³"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'W_BOILER
        '
        Me.W_BOILER.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.W_BOILER.Location = New System.Drawing.Point(170, 85)
        Me.W_BOILER.Name = "W_BOILER"
        Me.W_BOILER.Size = New System.Drawing.Size(71, 26)
        Me.W_BOILER.TabIndex = 0
        Me.W_BOILER.TabStop = False
        Me.W_BOILER.Tag = "<A4>"
        '
        'TN_GVS_SR
        '
        Me.TN_GVS_SR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TN_GVS_SR.Location = New System.Drawing.Point(69, 86)
        Me.TN_GVS_SR.Name = "TN_GVS_SR"
        Me.TN_GVS_SR.Size = New System.Drawing.Size(60, 26)
        Me.TN_GVS_SR.TabIndex = 0
        Me.TN_GVS_SR.TabStop = False
        Me.TN_GVS_SR.Tag = "<A2>"
        '
        'TN_GVS_MAX
        '
        Me.TN_GVS_MAX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TN_GVS_MAX.Location = New System.Drawing.Point(6, 86)
        Me.TN_GVS_MAX.Name = "TN_GVS_MAX"
        Me.TN_GVS_MAX.Size = New System.Drawing.Size(60, 26)
        Me.TN_GVS_MAX.TabIndex = 0
        Me.TN_GVS_MAX.TabStop = False
        Me.TN_GVS_MAX.Tag = "<A1>"
        '
        'InTxt21
        '
        Me.InTxt21.BackColor = System.Drawing.Color.Transparent
        Me.InTxt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt21.Location = New System.Drawing.Point(39, 27)
        Me.InTxt21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt21.Name = "InTxt21"
        Me.InTxt21.Size = New System.Drawing.Size(50, 22)
        Me.InTxt21.TabIndex = 109
        Me.InTxt21.Tag = "<A5>{0}(0/100)[ravoda]"
        '
        'TN_GVS
        '
        Me.TN_GVS.BackColor = System.Drawing.Color.Transparent
        Me.TN_GVS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TN_GVS.Location = New System.Drawing.Point(176, 42)
        Me.TN_GVS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TN_GVS.Name = "TN_GVS"
        Me.TN_GVS.Size = New System.Drawing.Size(60, 22)
        Me.TN_GVS.TabIndex = 110
        Me.TN_GVS.Tag = "<A3>{10,6}(0,1/10000)[rboiler]"
        '
        'TabTrub
        '
        Me.TabTrub.Controls.Add(Me.RadioObsh)
        Me.TabTrub.Controls.Add(Me.RadioGor)
        Me.TabTrub.Controls.Add(Me.TrubaVodaName)
        Me.TabTrub.Controls.Add(Me.RadioHol)
        Me.TabTrub.Controls.Add(Me.Label109)
        Me.TabTrub.Controls.Add(Me.Label108)
        Me.TabTrub.Controls.Add(Me.Label104)
        Me.TabTrub.Controls.Add(Me.Label107)
        Me.TabTrub.Controls.Add(Me.Label105)
        Me.TabTrub.Controls.Add(Me.Label81)
        Me.TabTrub.Controls.Add(Me.ComboKMSVoda)
        Me.TabTrub.Controls.Add(Me.ComboTrubVoda)
        Me.TabTrub.Controls.Add(Me.InTxt20)
        Me.TabTrub.Controls.Add(Me.InTxt16)
        Me.TabTrub.Controls.Add(Me.OutTxt39)
        Me.TabTrub.Location = New System.Drawing.Point(4, 22)
        Me.TabTrub.Name = "TabTrub"
        Me.TabTrub.Padding = New System.Windows.Forms.Padding(3)
        Me.TabTrub.Size = New System.Drawing.Size(287, 121)
        Me.TabTrub.TabIndex = 2
        Me.TabTrub.Text = "Сечение трубопровода/потери"
        Me.TabTrub.UseVisualStyleBackColor = True
        '
        'RadioObsh
        '
        Me.RadioObsh.AutoSize = True
        Me.RadioObsh.Checked = True
        Me.RadioObsh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioObsh.ForeColor = System.Drawing.Color.Black
        Me.RadioObsh.Location = New System.Drawing.Point(94, 18)
        Me.RadioObsh.Name = "RadioObsh"
        Me.RadioObsh.Size = New System.Drawing.Size(65, 17)
        Me.RadioObsh.TabIndex = 113
        Me.RadioObsh.TabStop = True
        Me.RadioObsh.Text = "Общая"
        Me.RadioObsh.UseVisualStyleBackColor = True
        '
        'RadioGor
        '
        Me.RadioGor.AutoSize = True
        Me.RadioGor.ForeColor = System.Drawing.Color.Red
        Me.RadioGor.Location = New System.Drawing.Point(51, 18)
        Me.RadioGor.Name = "RadioGor"
        Me.RadioGor.Size = New System.Drawing.Size(46, 17)
        Me.RadioGor.TabIndex = 112
        Me.RadioGor.TabStop = True
        Me.RadioGor.Text = "Гор."
        Me.RadioGor.UseVisualStyleBackColor = True
        '
        'TrubaVodaName
        '
        Me.TrubaVodaName.BackColor = System.Drawing.Color.White
        Me.TrubaVodaName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TrubaVodaName.Location = New System.Drawing.Point(12, 64)
        Me.TrubaVodaName.Name = "TrubaVodaName"
        Me.TrubaVodaName.ReadOnly = True
        Me.TrubaVodaName.Size = New System.Drawing.Size(142, 20)
        Me.TrubaVodaName.TabIndex = 0
        Me.TrubaVodaName.TabStop = False
        '
        'RadioHol
        '
        Me.RadioHol.AutoSize = True
        Me.RadioHol.ForeColor = System.Drawing.Color.Blue
        Me.RadioHol.Location = New System.Drawing.Point(5, 18)
        Me.RadioHol.Name = "RadioHol"
        Me.RadioHol.Size = New System.Drawing.Size(47, 17)
        Me.RadioHol.TabIndex = 111
        Me.RadioHol.TabStop = True
        Me.RadioHol.Text = "Хол."
        Me.RadioHol.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label109.Location = New System.Drawing.Point(12, 4)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(133, 12)
        Me.Label109.TabIndex = 13
        Me.Label109.Text = "Система водоснабжения"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label108.Location = New System.Drawing.Point(171, -1)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(98, 36)
        Me.Label108.TabIndex = 13
        Me.Label108.Text = "Потери давления" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "в трубе (в метрах " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "водяного столба)"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label104.Location = New System.Drawing.Point(178, 72)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(83, 12)
        Me.Label104.TabIndex = 13
        Me.Label104.Text = "Общие, м.в.ст."
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label107.Location = New System.Drawing.Point(2, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(115, 24)
        Me.Label107.TabIndex = 12
        Me.Label107.Text = "Ограничить скорость(м/с)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "движения воды в трубе"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label105.Location = New System.Drawing.Point(165, 35)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(44, 12)
        Me.Label105.TabIndex = 12
        Me.Label105.Text = "Длина, м"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(230, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(27, 12)
        Me.Label81.TabIndex = 12
        Me.Label81.Text = "КМС"
        '
        'ComboKMSVoda
        '
        Me.ComboKMSVoda.BackColor = System.Drawing.Color.White
        Me.ComboKMSVoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKMSVoda.DropDownWidth = 250
        Me.ComboKMSVoda.FormattingEnabled = True
        Me.ComboKMSVoda.Items.AddRange(New Object() {"0,3 - жилые и общ.здания", "0,2 - объединенные ХП и пож.", "0,15 - производственные", "0 - нет"})
        Me.ComboKMSVoda.Location = New System.Drawing.Point(216, 49)
        Me.ComboKMSVoda.Name = "ComboKMSVoda"
        Me.ComboKMSVoda.Size = New System.Drawing.Size(63, 21)
        Me.ComboKMSVoda.TabIndex = 117
        Me.ComboKMSVoda.Tag = ""
        '
        'ComboTrubVoda
        '
        Me.ComboTrubVoda.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboTrubVoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrubVoda.DropDownWidth = 250
        Me.ComboTrubVoda.FormattingEnabled = True
        Me.ComboTrubVoda.Items.AddRange(New Object() {"пластик (стандарт) DIN 8077/78", "стальные водогазопроводные ГОСТ 3262-75*", "стальные прямошовные ГОСТ 10704-91 "})
        Me.ComboTrubVoda.Location = New System.Drawing.Point(12, 88)
        Me.ComboTrubVoda.Name = "ComboTrubVoda"
        Me.ComboTrubVoda.Size = New System.Drawing.Size(142, 21)
        Me.ComboTrubVoda.TabIndex = 115
        Me.ComboTrubVoda.Tag = ""
        '
        'InTxt20
        '
        Me.InTxt20.BackColor = System.Drawing.Color.Transparent
        Me.InTxt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt20.Location = New System.Drawing.Point(118, 38)
        Me.InTxt20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt20.Name = "InTxt20"
        Me.InTxt20.Size = New System.Drawing.Size(37, 22)
        Me.InTxt20.TabIndex = 114
        Me.InTxt20.Tag = "<A1>{1,5}(0,3/3)[podbordvoda]"
        '
        'InTxt16
        '
        Me.InTxt16.BackColor = System.Drawing.Color.Transparent
        Me.InTxt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt16.Location = New System.Drawing.Point(167, 49)
        Me.InTxt16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt16.Name = "InTxt16"
        Me.InTxt16.Size = New System.Drawing.Size(42, 22)
        Me.InTxt16.TabIndex = 116
        Me.InTxt16.Tag = "<A2>{1}(0,1/1000)[podbordvoda]"
        '
        'OutTxt39
        '
        Me.OutTxt39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OutTxt39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OutTxt39.Location = New System.Drawing.Point(190, 86)
        Me.OutTxt39.Name = "OutTxt39"
        Me.OutTxt39.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt39.TabIndex = 0
        Me.OutTxt39.TabStop = False
        Me.OutTxt39.Tag = "<A3>"
        '
        'ComboVodZdan
        '
        Me.ComboVodZdan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboVodZdan.DataSource = Me.DVoda
        Me.ComboVodZdan.DisplayMember = "Vodopotrebiteli"
        Me.ComboVodZdan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVodZdan.DropDownWidth = 500
        Me.ComboVodZdan.FormattingEnabled = True
        Me.ComboVodZdan.Location = New System.Drawing.Point(69, 22)
        Me.ComboVodZdan.Name = "ComboVodZdan"
        Me.ComboVodZdan.Size = New System.Drawing.Size(214, 21)
        Me.ComboVodZdan.TabIndex = 100
        Me.ComboVodZdan.Tag = "2"
        Me.ComboVodZdan.ValueMember = "index"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(2, 119)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 24)
        Me.Label79.TabIndex = 7
        Me.Label79.Text = "Время работы" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "в сутки, часов" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(2, 95)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(65, 24)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "В том числе с" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "горячей водой"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(2, 69)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 24)
        Me.Label77.TabIndex = 7
        Me.Label77.Text = "Общее число" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "с.т. приборов"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label83.Location = New System.Drawing.Point(131, 88)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(73, 24)
        Me.Label83.TabIndex = 7
        Me.Label83.Text = "Температура °C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "горячей воды"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label80.Location = New System.Drawing.Point(130, 63)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(73, 24)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "Температура °C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "холодной воды"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(1, 44)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 24)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "Количество" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "потребителей"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.Location = New System.Drawing.Point(139, 115)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(114, 12)
        Me.Label84.TabIndex = 7
        Me.Label84.Text = "Тип водонагревателя"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(2, 21)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(67, 24)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "Назначение" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "здания"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Green
        Me.Label74.Location = New System.Drawing.Point(0, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(106, 18)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Водопровод"
        '
        'InTxt18
        '
        Me.InTxt18.BackColor = System.Drawing.Color.Transparent
        Me.InTxt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt18.Location = New System.Drawing.Point(211, 89)
        Me.InTxt18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt18.Name = "InTxt18"
        Me.InTxt18.Size = New System.Drawing.Size(42, 22)
        Me.InTxt18.TabIndex = 106
        Me.InTxt18.Tag = "<A6>{55}(40/70)[ravoda]"
        '
        'InTxt17
        '
        Me.InTxt17.BackColor = System.Drawing.Color.Transparent
        Me.InTxt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt17.Location = New System.Drawing.Point(211, 63)
        Me.InTxt17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt17.Name = "InTxt17"
        Me.InTxt17.Size = New System.Drawing.Size(42, 22)
        Me.InTxt17.TabIndex = 105
        Me.InTxt17.Tag = "<A5>{5}(0/30)[ravoda]"
        '
        'InTxt14
        '
        Me.InTxt14.BackColor = System.Drawing.Color.Transparent
        Me.InTxt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.InTxt14.Location = New System.Drawing.Point(69, 120)
        Me.InTxt14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt14.Name = "InTxt14"
        Me.InTxt14.Size = New System.Drawing.Size(42, 22)
        Me.InTxt14.TabIndex = 104
        Me.InTxt14.Tag = "<A4>{24}(1/24)[ravoda]"
        '
        'OChPVOg
        '
        Me.OChPVOg.BackColor = System.Drawing.Color.Transparent
        Me.OChPVOg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OChPVOg.Location = New System.Drawing.Point(69, 95)
        Me.OChPVOg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OChPVOg.Name = "OChPVOg"
        Me.OChPVOg.Size = New System.Drawing.Size(42, 22)
        Me.OChPVOg.TabIndex = 103
        Me.OChPVOg.Tag = "<A3>{3}(1/10000)[ravoda]"
        '
        'OChPVO
        '
        Me.OChPVO.BackColor = System.Drawing.Color.Transparent
        Me.OChPVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OChPVO.Location = New System.Drawing.Point(69, 70)
        Me.OChPVO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OChPVO.Name = "OChPVO"
        Me.OChPVO.Size = New System.Drawing.Size(42, 22)
        Me.OChPVO.TabIndex = 102
        Me.OChPVO.Tag = "<A2>{4}(1/10000)[ravoda]"
        '
        'KolPotrVO
        '
        Me.KolPotrVO.BackColor = System.Drawing.Color.Transparent
        Me.KolPotrVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KolPotrVO.Location = New System.Drawing.Point(69, 45)
        Me.KolPotrVO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KolPotrVO.Name = "KolPotrVO"
        Me.KolPotrVO.Size = New System.Drawing.Size(42, 22)
        Me.KolPotrVO.TabIndex = 101
        Me.KolPotrVO.Tag = "<A1>{3}(1/10000)[ravoda]"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label96.Location = New System.Drawing.Point(206, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(54, 13)
        Me.Label96.TabIndex = 13
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.Location = New System.Drawing.Point(205, 103)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 13)
        Me.Label97.TabIndex = 13
        '
        'TextPotreb
        '
        Me.TextPotreb.BackColor = System.Drawing.Color.White
        Me.TextPotreb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextPotreb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DVoda, "Izmeritel", True))
        Me.TextPotreb.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextPotreb.ForeColor = System.Drawing.Color.Black
        Me.TextPotreb.Location = New System.Drawing.Point(117, 47)
        Me.TextPotreb.Name = "TextPotreb"
        Me.TextPotreb.ReadOnly = True
        Me.TextPotreb.Size = New System.Drawing.Size(163, 11)
        Me.TextPotreb.TabIndex = 0
        Me.TextPotreb.TabStop = False
        Me.TextPotreb.Tag = "<A1>"
        '
        'Gazosnabjenie
        '
        Me.Gazosnabjenie.BackColor = System.Drawing.Color.Transparent
        Me.Gazosnabjenie.Controls.Add(Me.TrubaGasName)
        Me.Gazosnabjenie.Controls.Add(Me.RadioISXmosh)
        Me.Gazosnabjenie.Controls.Add(Me.RadioISXnagr)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt43)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt41)
        Me.Gazosnabjenie.Controls.Add(Me.InTxt27)
        Me.Gazosnabjenie.Controls.Add(Me.CheckGVS)
        Me.Gazosnabjenie.Controls.Add(Me.InTxt26)
        Me.Gazosnabjenie.Controls.Add(Me.CheckOtopl)
        Me.Gazosnabjenie.Controls.Add(Me.Label71)
        Me.Gazosnabjenie.Controls.Add(Me.Label124)
        Me.Gazosnabjenie.Controls.Add(Me.Label131)
        Me.Gazosnabjenie.Controls.Add(Me.Label118)
        Me.Gazosnabjenie.Controls.Add(Me.Label106)
        Me.Gazosnabjenie.Controls.Add(Me.Label116)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt46)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt45)
        Me.Gazosnabjenie.Controls.Add(Me.Label123)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt44)
        Me.Gazosnabjenie.Controls.Add(Me.Label115)
        Me.Gazosnabjenie.Controls.Add(Me.Label114)
        Me.Gazosnabjenie.Controls.Add(Me.Label121)
        Me.Gazosnabjenie.Controls.Add(Me.Label119)
        Me.Gazosnabjenie.Controls.Add(Me.Label133)
        Me.Gazosnabjenie.Controls.Add(Me.Label132)
        Me.Gazosnabjenie.Controls.Add(Me.Label113)
        Me.Gazosnabjenie.Controls.Add(Me.Label112)
        Me.Gazosnabjenie.Controls.Add(Me.Label117)
        Me.Gazosnabjenie.Controls.Add(Me.Label111)
        Me.Gazosnabjenie.Controls.Add(Me.Label82)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt42)
        Me.Gazosnabjenie.Controls.Add(Me.Label126)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt40)
        Me.Gazosnabjenie.Controls.Add(Me.Label129)
        Me.Gazosnabjenie.Controls.Add(Me.ComboKodnovr)
        Me.Gazosnabjenie.Controls.Add(Me.Label125)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt38)
        Me.Gazosnabjenie.Controls.Add(Me.OutTxt25)
        Me.Gazosnabjenie.Controls.Add(Me.InTxt25)
        Me.Gazosnabjenie.Controls.Add(Me.InTxt24)
        Me.Gazosnabjenie.Controls.Add(Me.Label128)
        Me.Gazosnabjenie.Controls.Add(Me.KolKotlov)
        Me.Gazosnabjenie.Controls.Add(Me.Label127)
        Me.Gazosnabjenie.Controls.Add(Me.MoshKotla)
        Me.Gazosnabjenie.Controls.Add(Me.DopTepNagr)
        Me.Gazosnabjenie.Controls.Add(Me.Label130)
        Me.Gazosnabjenie.Controls.Add(Me.Label120)
        Me.Gazosnabjenie.Location = New System.Drawing.Point(15, 231)
        Me.Gazosnabjenie.Name = "Gazosnabjenie"
        Me.Gazosnabjenie.Size = New System.Drawing.Size(582, 148)
        Me.Gazosnabjenie.TabIndex = 19
        Me.Gazosnabjenie.Tag = "W_5"
        '
        'TrubaGasName
        '
        Me.TrubaGasName.BackColor = System.Drawing.Color.White
        Me.TrubaGasName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TrubaGasName.Location = New System.Drawing.Point(468, 27)
        Me.TrubaGasName.Name = "TrubaGasName"
        Me.TrubaGasName.ReadOnly = True
        Me.TrubaGasName.Size = New System.Drawing.Size(106, 20)
        Me.TrubaGasName.TabIndex = 0
        Me.TrubaGasName.TabStop = False
        '
        'RadioISXmosh
        '
        Me.RadioISXmosh.AutoSize = True
        Me.RadioISXmosh.BackColor = System.Drawing.Color.White
        Me.RadioISXmosh.Checked = True
        Me.RadioISXmosh.Location = New System.Drawing.Point(362, 99)
        Me.RadioISXmosh.Name = "RadioISXmosh"
        Me.RadioISXmosh.Size = New System.Drawing.Size(92, 17)
        Me.RadioISXmosh.TabIndex = 109
        Me.RadioISXmosh.TabStop = True
        Me.RadioISXmosh.Text = "по мощности"
        Me.RadioISXmosh.UseVisualStyleBackColor = False
        '
        'RadioISXnagr
        '
        Me.RadioISXnagr.AutoSize = True
        Me.RadioISXnagr.BackColor = System.Drawing.Color.White
        Me.RadioISXnagr.Location = New System.Drawing.Point(362, 84)
        Me.RadioISXnagr.Name = "RadioISXnagr"
        Me.RadioISXnagr.Size = New System.Drawing.Size(86, 17)
        Me.RadioISXnagr.TabIndex = 108
    End Sub

End Class
