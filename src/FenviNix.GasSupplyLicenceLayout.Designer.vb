Partial Class FenviNix
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenviNix))
        Me.RadioISXnagr.TabStop = true
        Me.RadioISXnagr.Text = "по нагрузке"
        Me.RadioISXnagr.UseVisualStyleBackColor = false
        Me.OutTxt43.BackColor = System.Drawing.Color.Silver
        Me.OutTxt43.Location = New System.Drawing.Point(280, 65)
        Me.OutTxt43.Name = "OutTxt43"
        Me.OutTxt43.Size = New System.Drawing.Size(52, 26)
        Me.OutTxt43.TabIndex = 0
        Me.OutTxt43.TabStop = false
        Me.OutTxt43.Tag = "<B5>"
        Me.OutTxt41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.OutTxt41.Location = New System.Drawing.Point(275, 115)
        Me.OutTxt41.Name = "OutTxt41"
        Me.OutTxt41.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt41.TabIndex = 0
        Me.OutTxt41.TabStop = false
        Me.OutTxt41.Tag = "<B4>[ragas]"
        Me.InTxt27.BackColor = System.Drawing.Color.Transparent
        Me.InTxt27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.InTxt27.Location = New System.Drawing.Point(468, 95)
        Me.InTxt27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt27.Name = "InTxt27"
        Me.InTxt27.Size = New System.Drawing.Size(42, 22)
        Me.InTxt27.TabIndex = 111
        Me.InTxt27.Tag = "<D2>{0}(0/1000)[podbordgas]"
        Me.CheckGVS.AutoSize = true
        Me.CheckGVS.Checked = true
        Me.CheckGVS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckGVS.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.CheckGVS.Location = New System.Drawing.Point(90, 47)
        Me.CheckGVS.Name = "CheckGVS"
        Me.CheckGVS.Size = New System.Drawing.Size(83, 16)
        Me.CheckGVS.TabIndex = 101
        Me.CheckGVS.Text = "Системы ГВС"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckGVS.UseVisualStyleBackColor = true
        Me.InTxt26.BackColor = System.Drawing.Color.Transparent
        Me.InTxt26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.InTxt26.Location = New System.Drawing.Point(468, 60)
        Me.InTxt26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt26.Name = "InTxt26"
        Me.InTxt26.Size = New System.Drawing.Size(42, 22)
        Me.InTxt26.TabIndex = 110
        Me.InTxt26.Tag = "<D1>{1}(0,1/1000)[podbordgas]"
        Me.CheckOtopl.AutoSize = true
        Me.CheckOtopl.Checked = true
        Me.CheckOtopl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckOtopl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.CheckOtopl.Location = New System.Drawing.Point(19, 47)
        Me.CheckOtopl.Name = "CheckOtopl"
        Me.CheckOtopl.Size = New System.Drawing.Size(71, 16)
        Me.CheckOtopl.TabIndex = 100
        Me.CheckOtopl.Text = "Отопления"
        Me.CheckOtopl.UseVisualStyleBackColor = true
        Me.Label71.AutoSize = true
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Green
        Me.Label71.Location = New System.Drawing.Point(-1, -1)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(131, 18)
        Me.Label71.TabIndex = 5
        Me.Label71.Text = "Газоснабжение"
        Me.Label124.AutoSize = true
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label124.Location = New System.Drawing.Point(465, 1)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(113, 24)
        Me.Label124.TabIndex = 7
        Me.Label124.Text = "Газопровод"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"труба ГОСТ 3262-75*"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label131.AutoSize = true
        Me.Label131.BackColor = System.Drawing.Color.White
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label131.Location = New System.Drawing.Point(356, 72)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(86, 12)
        Me.Label131.TabIndex = 7
        Me.Label131.Text = "Расчет расхода"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label118.AutoSize = true
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label118.Location = New System.Drawing.Point(340, 1)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(116, 24)
        Me.Label118.TabIndex = 7
        Me.Label118.Text = "Топливо (природный"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"газ) низкое давление"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label106.AutoSize = true
        Me.Label106.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label106.Location = New System.Drawing.Point(211, 5)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(105, 12)
        Me.Label106.TabIndex = 7
        Me.Label106.Text = "Котельная (группа)"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label116.AutoSize = true
        Me.Label116.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label116.Location = New System.Drawing.Point(242, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(38, 24)
        Me.Label116.TabIndex = 7
        Me.Label116.Text = "Коэф."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"одновр."
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OutTxt46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.OutTxt46.Location = New System.Drawing.Point(517, 120)
        Me.OutTxt46.Name = "OutTxt46"
        Me.OutTxt46.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt46.TabIndex = 0
        Me.OutTxt46.TabStop = false
        Me.OutTxt46.Tag = "<E3>"
        Me.OutTxt45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.OutTxt45.Location = New System.Drawing.Point(517, 93)
        Me.OutTxt45.Name = "OutTxt45"
        Me.OutTxt45.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt45.TabIndex = 0
        Me.OutTxt45.TabStop = false
        Me.OutTxt45.Tag = "<E2>"
        Me.Label123.AutoSize = true
        Me.Label123.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label123.Location = New System.Drawing.Point(177, 71)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(101, 12)
        Me.Label123.TabIndex = 7
        Me.Label123.Text = "Загрузка котельной %"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OutTxt44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.OutTxt44.Location = New System.Drawing.Point(516, 58)
        Me.OutTxt44.Name = "OutTxt44"
        Me.OutTxt44.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt44.TabIndex = 0
        Me.OutTxt44.TabStop = false
        Me.OutTxt44.Tag = "<E1>"
        Me.Label115.AutoSize = true
        Me.Label115.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label115.Location = New System.Drawing.Point(173, 95)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 12)
        Me.Label115.TabIndex = 7
        Me.Label115.Text = "КПД %"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label114.AutoSize = true
        Me.Label114.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label114.Location = New System.Drawing.Point(228, 48)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(52, 12)
        Me.Label114.TabIndex = 7
        Me.Label114.Text = "Кол-во, шт"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label121.AutoSize = true
        Me.Label121.BackColor = System.Drawing.Color.White
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label121.Location = New System.Drawing.Point(337, 117)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(69, 24)
        Me.Label121.TabIndex = 7
        Me.Label121.Text = "Часовой"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"расход,  н.м3/ч"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label119.AutoSize = true
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label119.Location = New System.Drawing.Point(351, 25)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(89, 24)
        Me.Label119.TabIndex = 7
        Me.Label119.Text = "Теплотворная спо-"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"собность ккал/н.м3"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label133.Location = New System.Drawing.Point(342, 102)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(16, 12)
        Me.Label133.TabIndex = 13
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label132.Location = New System.Drawing.Point(342, 86)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 12)
        Me.Label132.TabIndex = 13
        Me.Label113.AutoSize = true
        Me.Label113.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label113.Location = New System.Drawing.Point(187, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(93, 24)
        Me.Label113.TabIndex = 7
        Me.Label113.Text = "Полезная мощность"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"котла, кВт"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label112.AutoSize = true
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label112.Location = New System.Drawing.Point(14, 89)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(85, 24)
        Me.Label112.TabIndex = 7
        Me.Label112.Text = "Дополнительная"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"тепловая нагрузка"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label117.AutoSize = true
        Me.Label117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label117.Location = New System.Drawing.Point(180, 115)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(90, 24)
        Me.Label117.TabIndex = 7
        Me.Label117.Text = "Итого расчетная"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"тепловая мощн."
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label111.AutoSize = true
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label111.Location = New System.Drawing.Point(4, 115)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(102, 24)
        Me.Label111.TabIndex = 7
        Me.Label111.Text = "Итого расчетная"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"тепловая нагрузка"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label82.AutoSize = true
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label82.Location = New System.Drawing.Point(33, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(114, 24)
        Me.Label82.TabIndex = 7
        Me.Label82.Text = "Суммарная тепловая"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"нагрузка, кВт"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OutTxt42.BackColor = System.Drawing.Color.DodgerBlue
        Me.OutTxt42.Location = New System.Drawing.Point(406, 117)
        Me.OutTxt42.Name = "OutTxt42"
        Me.OutTxt42.Size = New System.Drawing.Size(50, 26)
        Me.OutTxt42.TabIndex = 0
        Me.OutTxt42.TabStop = false
        Me.OutTxt42.Tag = "<C2>[podbordgas]"
        Me.Label126.AutoSize = true
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label126.Location = New System.Drawing.Point(472, 82)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(33, 12)
        Me.Label126.TabIndex = 12
        Me.Label126.Text = "ƩКМС"
        Me.OutTxt40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.OutTxt40.Location = New System.Drawing.Point(107, 115)
        Me.OutTxt40.Name = "OutTxt40"
        Me.OutTxt40.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt40.TabIndex = 0
        Me.OutTxt40.TabStop = false
        Me.OutTxt40.Tag = "<A4>[ragas]"
        Me.Label129.AutoSize = true
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label129.Location = New System.Drawing.Point(461, 120)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 24)
        Me.Label129.TabIndex = 13
        Me.Label129.Text = "Общие,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"потери Па"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ComboKodnovr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboKodnovr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKodnovr.DropDownWidth = 250
        Me.ComboKodnovr.FormattingEnabled = true
        Me.ComboKodnovr.Items.AddRange(New Object() {"1       - задействованы все котлы", "0,85  - поквартирное отопление"})
        Me.ComboKodnovr.Location = New System.Drawing.Point(280, 92)
        Me.ComboKodnovr.Name = "ComboKodnovr"
        Me.ComboKodnovr.Size = New System.Drawing.Size(53, 21)
        Me.ComboKodnovr.TabIndex = 106
        Me.ComboKodnovr.Tag = ""
        Me.Label125.AutoSize = true
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label125.Location = New System.Drawing.Point(467, 47)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(44, 12)
        Me.Label125.TabIndex = 12
        Me.Label125.Text = "Длина, м"
        Me.OutTxt38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.OutTxt38.Location = New System.Drawing.Point(106, 62)
        Me.OutTxt38.Name = "OutTxt38"
        Me.OutTxt38.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt38.TabIndex = 0
        Me.OutTxt38.TabStop = false
        Me.OutTxt38.Tag = "<A2>[ratggas]"
        Me.OutTxt25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.OutTxt25.Location = New System.Drawing.Point(22, 62)
        Me.OutTxt25.Name = "OutTxt25"
        Me.OutTxt25.Size = New System.Drawing.Size(60, 26)
        Me.OutTxt25.TabIndex = 0
        Me.OutTxt25.TabStop = false
        Me.OutTxt25.Tag = "<A1>[ratggas]"
        Me.InTxt25.BackColor = System.Drawing.Color.Transparent
        Me.InTxt25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.InTxt25.Location = New System.Drawing.Point(376, 50)
        Me.InTxt25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt25.Name = "InTxt25"
        Me.InTxt25.Size = New System.Drawing.Size(42, 22)
        Me.InTxt25.TabIndex = 107
        Me.InTxt25.Tag = "<C1>{8000}(7000/9000)[ragas]"
        Me.InTxt24.BackColor = System.Drawing.Color.Transparent
        Me.InTxt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.InTxt24.Location = New System.Drawing.Point(208, 91)
        Me.InTxt24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.InTxt24.Name = "InTxt24"
        Me.InTxt24.Size = New System.Drawing.Size(34, 22)
        Me.InTxt24.TabIndex = 105
        Me.InTxt24.Tag = "<B3>{90}(50/100)[rakotl]"
        Me.Label128.AutoSize = true
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label128.Location = New System.Drawing.Point(513, 81)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(70, 12)
        Me.Label128.TabIndex = 13
        Me.Label128.Text = "Местные сопр."
        Me.KolKotlov.BackColor = System.Drawing.Color.Transparent
        Me.KolKotlov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.KolKotlov.Location = New System.Drawing.Point(280, 42)
        Me.KolKotlov.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KolKotlov.Name = "KolKotlov"
        Me.KolKotlov.Size = New System.Drawing.Size(52, 22)
        Me.KolKotlov.TabIndex = 104
        Me.KolKotlov.Tag = "<B2>{1}(0/500)[rakotl]"
        Me.Label127.AutoSize = true
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label127.Location = New System.Drawing.Point(529, 46)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(35, 12)
        Me.Label127.TabIndex = 13
        Me.Label127.Text = "Трение"
        Me.MoshKotla.BackColor = System.Drawing.Color.Transparent
        Me.MoshKotla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.MoshKotla.Location = New System.Drawing.Point(280, 19)
        Me.MoshKotla.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MoshKotla.Name = "MoshKotla"
        Me.MoshKotla.Size = New System.Drawing.Size(52, 22)
        Me.MoshKotla.TabIndex = 103
        Me.MoshKotla.Tag = "<B1>{24}(0/10000)[rakotl]"
        Me.DopTepNagr.BackColor = System.Drawing.Color.Transparent
        Me.DopTepNagr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.DopTepNagr.Location = New System.Drawing.Point(112, 90)
        Me.DopTepNagr.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DopTepNagr.Name = "DopTepNagr"
        Me.DopTepNagr.Size = New System.Drawing.Size(50, 22)
        Me.DopTepNagr.TabIndex = 102
        Me.DopTepNagr.Tag = "<A3>{0}(0/10000)[ratggas]"
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label130.Location = New System.Drawing.Point(457, 1)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(123, 146)
        Me.Label130.TabIndex = 13
        Me.Label120.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label120.Location = New System.Drawing.Point(173, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(164, 141)
        Me.Label120.TabIndex = 13
        Me.Mowe.BackColor = System.Drawing.Color.Transparent
        Me.Mowe.Location = New System.Drawing.Point(12, 11)
        Me.Mowe.Name = "Mowe"
        Me.Mowe.Size = New System.Drawing.Size(734, 43)
        Me.Mowe.TabIndex = 21
        Me.Licenze.BackColor = System.Drawing.Color.Transparent
        Me.Licenze.Controls.Add(Me.TabLS)
        Me.Licenze.Location = New System.Drawing.Point(11, 69)
        Me.Licenze.Name = "Licenze"
        Me.Licenze.Size = New System.Drawing.Size(588, 312)
        Me.Licenze.TabIndex = 25
        Me.Licenze.Tag = "W_10"
        Me.Licenze.Visible = false
        Me.TabLS.Controls.Add(Me.TabPage2)
        Me.TabLS.Controls.Add(Me.TabPage1)
        Me.TabLS.Controls.Add(Me.TabPage3)
        Me.TabLS.Location = New System.Drawing.Point(9, 6)
        Me.TabLS.Name = "TabLS"
        Me.TabLS.SelectedIndex = 0
        Me.TabLS.Size = New System.Drawing.Size(573, 297)
        Me.TabLS.TabIndex = 0
        Me.TabLS.Tag = ""
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label122)
        Me.TabPage2.Controls.Add(Me.Label141)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(565, 271)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Р Е Г И С Т Р А Ц И Я"
        Me.TabPage2.UseVisualStyleBackColor = true
        Me.TabPage1.Controls.Add(Me.Label134)
        Me.TabPage1.Controls.Add(Me.TextLS)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(565, 271)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Лицензионное соглашение"
        Me.TabPage1.UseVisualStyleBackColor = true
        Me.TabPage3.Controls.Add(Me.Label139)
        Me.TabPage3.Controls.Add(Me.LinkLabel2)
        Me.TabPage3.Controls.Add(Me.LinkLabel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(565, 271)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Контакты"
        Me.TabPage3.UseVisualStyleBackColor = true
        Me.LinkLabel2.AutoSize = true
        Me.LinkLabel2.Location = New System.Drawing.Point(235, 131)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(91, 13)
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.TabStop = true
        Me.LinkLabel2.Text = "ralretia@mail.example"
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.Location = New System.Drawing.Point(233, 114)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = "http://ralretia.example"
        Me.W_SmallBut1.BackColor = System.Drawing.Color.Transparent
        Me.W_SmallBut1.ForeColor = System.Drawing.Color.Red
        Me.W_SmallBut1.Location = New System.Drawing.Point(604, 352)
        Me.W_SmallBut1.Name = "W_SmallBut1"
        Me.W_SmallBut1.Size = New System.Drawing.Size(150, 37)
        Me.W_SmallBut1.TabIndex = 22
        Me.W_Button7.BackColor = System.Drawing.Color.Red
        Me.W_Button7.Location = New System.Drawing.Point(603, 286)
        Me.W_Button7.Name = "W_Button7"
        Me.W_Button7.Size = New System.Drawing.Size(148, 35)
        Me.W_Button7.TabIndex = 20
        Me.W_Button7.Tag = "6"
        Me.W_Button6.BackColor = System.Drawing.Color.Red
        Me.W_Button6.Location = New System.Drawing.Point(603, 252)
        Me.W_Button6.Name = "W_Button6"
        Me.W_Button6.Size = New System.Drawing.Size(148, 35)
        Me.W_Button6.TabIndex = 20
        Me.W_Button6.Tag = "5"
        Me.W_Button5.BackColor = System.Drawing.Color.Red
        Me.W_Button5.Location = New System.Drawing.Point(603, 218)
        Me.W_Button5.Name = "W_Button5"
        Me.W_Button5.Size = New System.Drawing.Size(148, 35)
        Me.W_Button5.TabIndex = 20
        Me.W_Button5.Tag = "4"
        Me.W_Button4.BackColor = System.Drawing.Color.Red
        Me.W_Button4.Location = New System.Drawing.Point(603, 184)
        Me.W_Button4.Name = "W_Button4"
        Me.W_Button4.Size = New System.Drawing.Size(148, 35)
        Me.W_Button4.TabIndex = 20
        Me.W_Button4.Tag = "3"
        Me.W_Button3.BackColor = System.Drawing.Color.Red
        Me.W_Button3.Location = New System.Drawing.Point(603, 150)
        Me.W_Button3.Name = "W_Button3"
        Me.W_Button3.Size = New System.Drawing.Size(148, 35)
        Me.W_Button3.TabIndex = 20
        Me.W_Button3.Tag = "2"
        Me.W_Button2.BackColor = System.Drawing.Color.Red
        Me.W_Button2.Location = New System.Drawing.Point(603, 116)
        Me.W_Button2.Name = "W_Button2"
        Me.W_Button2.Size = New System.Drawing.Size(148, 35)
        Me.W_Button2.TabIndex = 20
        Me.W_Button2.Tag = "1"
        Me.W_Button1.BackColor = System.Drawing.Color.Red
        Me.W_Button1.Location = New System.Drawing.Point(603, 82)
        Me.W_Button1.Name = "W_Button1"
        Me.W_Button1.Size = New System.Drawing.Size(148, 35)
        Me.W_Button1.TabIndex = 20
        Me.W_Button1.Tag = "0"
        Me.Spravka.BackColor = System.Drawing.Color.White
        Me.Spravka.Location = New System.Drawing.Point(11, 88)
        Me.Spravka.Name = "Spravka"
        Me.Spravka.Size = New System.Drawing.Size(588, 270)
        Me.Spravka.TabIndex = 23
        Me.Spravka.Tag = "W_6"
        Me.Novosti.BackColor = System.Drawing.Color.White
        Me.Novosti.Location = New System.Drawing.Point(11, 88)
        Me.Novosti.Name = "Novosti"
        Me.Novosti.Size = New System.Drawing.Size(588, 270)
        Me.Novosti.TabIndex = 24
        Me.Novosti.Tag = "W_0"
        Me.Clocker1.BackColor = System.Drawing.Color.Transparent
        Me.Clocker1.Location = New System.Drawing.Point(606, 321)
        Me.Clocker1.Name = "Clocker1"
        Me.Clocker1.Size = New System.Drawing.Size(141, 34)
        Me.Clocker1.TabIndex = 27
        Me.Clocker1.Visible = false
        Me.Label70.AutoSize = true
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(33, 107)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(498, 80)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Способы перевода средств:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- пополнить баланс мобильного тел"& _ 
            "ефона +7-900-000-00-01 (Билайн-Россия"& _ 
            ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- перевести WebMoney на кошелёк R00000000"& _ 
            "0000"
        Me.Label122.AutoSize = true
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(127, 219)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(319, 16)
        Me.Label122.TabIndex = 3
        Me.Label122.Text = "Спасибо! Приятной работы с программой!"
        Me.Label141.AutoSize = true
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(51, 36)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(451, 48)
        Me.Label141.TabIndex = 2
        Me.Label141.Text = """Сантехнический калькулятор"" - не приносит доходов"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"и полагается н"& _ 
            "а ваши личные пожертвования. Пожалуйс"& _ 
            "та,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"сделайте взнос прямо сейчас."
        Me.Label134.AutoSize = true
        Me.Label134.Location = New System.Drawing.Point(172, 6)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(195, 26)
        Me.Label134.TabIndex = 3
        Me.Label134.Text = "Лицензионное соглашение на "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"использование программы Cyvovan-C"& _ 
            "alc"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextLS.BackColor = System.Drawing.Color.White
        Me.TextLS.Location = New System.Drawing.Point(12, 35)
        Me.TextLS.Multiline = true
        Me.TextLS.Name = "TextLS"
        Me.TextLS.ReadOnly = true
        Me.TextLS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextLS.Size = New System.Drawing.Size(540, 229)
        Me.TextLS.TabIndex = 2
        Me.TextLS.Text = resources.GetString("TextLS.Text")
        Me.Label139.AutoSize = true
        Me.Label139.Location = New System.Drawing.Point(225, 149)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(114, 13)
        Me.Label139.TabIndex = 4
        Me.Label139.Text = "тел. +7-900-000-00-02"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LicLabFree.AutoSize = true
        Me.LicLabFree.BackColor = System.Drawing.Color.Transparent
        Me.LicLabFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.LicLabFree.ForeColor = System.Drawing.Color.White
        Me.LicLabFree.Location = New System.Drawing.Point(609, 57)
        Me.LicLabFree.Name = "LicLabFree"
        Me.LicLabFree.Size = New System.Drawing.Size(126, 24)
        Me.LicLabFree.TabIndex = 29
        Me.LicLabFree.Text = "FREEWARE"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(759, 393)
        Me.Controls.Add(Me.LicLabFree)
        Me.Controls.Add(Me.Licenze)
        Me.Controls.Add(Me.Clocker1)
        Me.Controls.Add(Me.W_SmallBut1)
        Me.Controls.Add(Me.Mowe)
        Me.Controls.Add(Me.W_Button7)
        Me.Controls.Add(Me.W_Button6)
        Me.Controls.Add(Me.W_Button5)
        Me.Controls.Add(Me.W_Button4)
        Me.Controls.Add(Me.W_Button3)
        Me.Controls.Add(Me.W_Button2)
        Me.Controls.Add(Me.W_Button1)
        Me.Controls.Add(Me.Obshie)
        Me.Controls.Add(Me.Teploizol)
        Me.Controls.Add(Me.Gazosnabjenie)
        Me.Controls.Add(Me.Vodoprovod)
        Me.Controls.Add(Me.Otoplen)
        Me.Controls.Add(Me.Parame)
        Me.Controls.Add(Me.Spravka)
        Me.Controls.Add(Me.Novosti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "FenviNix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Cyvovan-Calc 2009"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(63,Byte),Integer), CType(CType(49,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.Obshie.ResumeLayout(false)
        Me.Obshie.PerformLayout
        CType(Me.Klimatic,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DKlimat,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Dregions,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DMaterials,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DNaznachenie,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DVoda,System.ComponentModel.ISupportInitialize).EndInit
        Me.Parame.ResumeLayout(false)
        Me.Parame.PerformLayout
        Me.Otoplen.ResumeLayout(false)
        Me.Otoplen.PerformLayout
        Me.Teploizol.ResumeLayout(false)
        Me.Teploizol.PerformLayout
        Me.Vodoprovod.ResumeLayout(false)
        Me.Vodoprovod.PerformLayout
        Me.TabVoda.ResumeLayout(false)
        Me.TabRash.ResumeLayout(false)
        Me.TabRash.PerformLayout
        Me.TabNagr.ResumeLayout(false)
        Me.TabNagr.PerformLayout
        Me.TabTrub.ResumeLayout(false)
        Me.TabTrub.PerformLayout
        Me.Gazosnabjenie.ResumeLayout(false)
        Me.Gazosnabjenie.PerformLayout
        Me.Licenze.ResumeLayout(false)
        Me.TabLS.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
