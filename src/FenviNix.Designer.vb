Partial Class FenviNix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Obshie = New System.Windows.Forms.Panel
        Me.PritVozduha = New Global.Fenvinix.OutTxt
        Me.ChPritKrat = New System.Windows.Forms.CheckBox
        Me.ChPritZhilp = New System.Windows.Forms.CheckBox
        Me.ChPotBezCherd = New System.Windows.Forms.CheckBox
        Me.ChPotCherd = New System.Windows.Forms.CheckBox
        Me.ChPolPrzd = New System.Windows.Forms.CheckBox
        Me.ChPolPdvl = New System.Windows.Forms.CheckBox
        Me.ChOkDv = New System.Windows.Forms.CheckBox
        Me.ChStena = New System.Windows.Forms.CheckBox
        Me.TipPomesh = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Text_PUNKT = New System.Windows.Forms.TextBox
        Me.Klimatic = New System.Data.DataSet
        Me.DKlimat = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.Dregions = New System.Data.DataTable
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DMaterials = New System.Data.DataTable
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.ViewKK1 = New System.Data.DataView(Me.DMaterials)
        Me.ViewKK2 = New System.Data.DataView(Me.DMaterials)
        Me.ViewKK3 = New System.Data.DataView(Me.DMaterials)
        Me.ViewKK4 = New System.Data.DataView(Me.DMaterials)
        Me.DNaznachenie = New System.Data.DataTable
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DVoda = New System.Data.DataTable
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.PloNarSteny = New Global.Fenvinix.InTxt
        Me.PritokKratnost = New System.Windows.Forms.Label
        Me.PritokPloshad = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.KratVO = New Global.Fenvinix.InTxt
        Me.ZhilPlosh = New Global.Fenvinix.InTxt
        Me.VnutrTemp = New Global.Fenvinix.InTxt
        Me.PloshOkon = New Global.Fenvinix.InTxt
        Me.DlinNarSteny = New Global.Fenvinix.InTxt
        Me.Objiom = New Global.Fenvinix.InTxt
        Me.Visota = New Global.Fenvinix.InTxt
        Me.Ploshad = New Global.Fenvinix.InTxt
        Me.Label73 = New System.Windows.Forms.Label
        Me.Parame = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.SredNar = New System.Windows.Forms.TextBox
        Me.RasNar = New System.Windows.Forms.TextBox
        Me.ProdOP = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Punkt = New System.Windows.Forms.ComboBox
        Me.Oblast = New System.Windows.Forms.ComboBox
        Me.OutTxt10 = New Global.Fenvinix.OutTxt
        Me.OutTxt9 = New Global.Fenvinix.OutTxt
        Me.OutTxt5 = New Global.Fenvinix.OutTxt
        Me.OutTxt8 = New Global.Fenvinix.OutTxt
        Me.OutTxt4 = New Global.Fenvinix.OutTxt
        Me.OutTxt7 = New Global.Fenvinix.OutTxt
        Me.OutTxt3 = New Global.Fenvinix.OutTxt
        Me.OutTxt6 = New Global.Fenvinix.OutTxt
        Me.OutTxt2 = New Global.Fenvinix.OutTxt
        Me.OutTxt1 = New Global.Fenvinix.OutTxt
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Otoplen = New System.Windows.Forms.Panel
        Me.TrubaName = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.InTxt1 = New Global.Fenvinix.InTxt
        Me.InTxt13 = New Global.Fenvinix.InTxt
        Me.InTxt12 = New Global.Fenvinix.InTxt
        Me.InTxt11 = New Global.Fenvinix.InTxt
        Me.InTxt10 = New Global.Fenvinix.InTxt
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.DopTPO = New Global.Fenvinix.InTxt
        Me.OutTxt22 = New Global.Fenvinix.OutTxt
        Me.OutTxt21 = New Global.Fenvinix.OutTxt
        Me.ComboTrub = New System.Windows.Forms.ComboBox
        Me.OutTxt19 = New Global.Fenvinix.OutTxt
        Me.OutTxt20 = New Global.Fenvinix.OutTxt
        Me.OutTxt17 = New Global.Fenvinix.OutTxt
        Me.OutTxt16 = New Global.Fenvinix.OutTxt
        Me.OutTxt15 = New Global.Fenvinix.OutTxt
        Me.OutTxt11 = New Global.Fenvinix.OutTxt
        Me.OutTxt12 = New Global.Fenvinix.OutTxt
        Me.OutTxt13 = New Global.Fenvinix.OutTxt
        Me.OutTxt14 = New Global.Fenvinix.OutTxt
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Teploizol = New System.Windows.Forms.Panel
        Me.Label72 = New System.Windows.Forms.Label
        Me.OutTxt24 = New Global.Fenvinix.OutTxt
        Me.TolTI = New Global.Fenvinix.InTxt
        Me.KTTIs = New System.Windows.Forms.TextBox
        Me.ComboTIs = New System.Windows.Forms.ComboBox
        Me.ComboTI = New System.Windows.Forms.ComboBox
        Me.ButPodbTI = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TolVO = New Global.Fenvinix.InTxt
        Me.TolNK = New Global.Fenvinix.InTxt
        Me.TolNO = New Global.Fenvinix.InTxt
        Me.Label64 = New System.Windows.Forms.Label
        Me.OutTxt18 = New Global.Fenvinix.OutTxt
        Me.Label63 = New System.Windows.Forms.Label
        Me.KTVOs = New System.Windows.Forms.TextBox
        Me.KTNKs = New System.Windows.Forms.TextBox
        Me.KTNOs = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.RasNarTI = New System.Windows.Forms.TextBox
        Me.ComboVOs = New System.Windows.Forms.ComboBox
        Me.ComboNKs = New System.Windows.Forms.ComboBox
        Me.ComboNOs = New System.Windows.Forms.ComboBox
        Me.OutTxt23 = New Global.Fenvinix.OutTxt
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.LabPodbTI = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Vodoprovod = New System.Windows.Forms.Panel
        Me.RadioProtok = New System.Windows.Forms.RadioButton
        Me.RadioBoiler = New System.Windows.Forms.RadioButton
        Me.TabVoda = New System.Windows.Forms.TabControl
        Me.TabRash = New System.Windows.Forms.TabPage
        Me.OutTxt28 = New Global.Fenvinix.OutTxt
        Me.OutTxt27 = New Global.Fenvinix.OutTxt
        Me.OutTxt37 = New Global.Fenvinix.OutTxt
        Me.OutTxt36 = New Global.Fenvinix.OutTxt
        Me.OutTxt34 = New Global.Fenvinix.OutTxt
        Me.OutTxt33 = New Global.Fenvinix.OutTxt
        Me.OutTxt31 = New Global.Fenvinix.OutTxt
        Me.OutTxt30 = New Global.Fenvinix.OutTxt
        Me.OutTxt35 = New Global.Fenvinix.OutTxt
        Me.OutTxt32 = New Global.Fenvinix.OutTxt
        Me.OutTxt29 = New Global.Fenvinix.OutTxt
        Me.OutTxt26 = New Global.Fenvinix.OutTxt
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.TabNagr = New System.Windows.Forms.TabPage
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.W_BOILER = New Global.Fenvinix.OutTxt
        Me.TN_GVS_SR = New Global.Fenvinix.OutTxt
        Me.TN_GVS_MAX = New Global.Fenvinix.OutTxt
        Me.InTxt21 = New Global.Fenvinix.InTxt
        Me.TN_GVS = New Global.Fenvinix.InTxt
        Me.TabTrub = New System.Windows.Forms.TabPage
        Me.RadioObsh = New System.Windows.Forms.RadioButton
        Me.RadioGor = New System.Windows.Forms.RadioButton
        Me.TrubaVodaName = New System.Windows.Forms.TextBox
        Me.RadioHol = New System.Windows.Forms.RadioButton
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.ComboKMSVoda = New System.Windows.Forms.ComboBox
        Me.ComboTrubVoda = New System.Windows.Forms.ComboBox
        Me.InTxt20 = New Global.Fenvinix.InTxt
        Me.InTxt16 = New Global.Fenvinix.InTxt
        Me.OutTxt39 = New Global.Fenvinix.OutTxt
        Me.ComboVodZdan = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.InTxt18 = New Global.Fenvinix.InTxt
        Me.InTxt17 = New Global.Fenvinix.InTxt
        Me.InTxt14 = New Global.Fenvinix.InTxt
        Me.OChPVOg = New Global.Fenvinix.InTxt
        Me.OChPVO = New Global.Fenvinix.InTxt
        Me.KolPotrVO = New Global.Fenvinix.InTxt
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextPotreb = New System.Windows.Forms.TextBox
        Me.Gazosnabjenie = New System.Windows.Forms.Panel
        Me.TrubaGasName = New System.Windows.Forms.TextBox
        Me.RadioISXmosh = New System.Windows.Forms.RadioButton
        Me.RadioISXnagr = New System.Windows.Forms.RadioButton
        Me.OutTxt43 = New Global.Fenvinix.OutTxt
        Me.OutTxt41 = New Global.Fenvinix.OutTxt
        Me.InTxt27 = New Global.Fenvinix.InTxt
        Me.CheckGVS = New System.Windows.Forms.CheckBox
        Me.InTxt26 = New Global.Fenvinix.InTxt
        Me.CheckOtopl = New System.Windows.Forms.CheckBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.OutTxt46 = New Global.Fenvinix.OutTxt
        Me.OutTxt45 = New Global.Fenvinix.OutTxt
        Me.Label123 = New System.Windows.Forms.Label
        Me.OutTxt44 = New Global.Fenvinix.OutTxt
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.OutTxt42 = New Global.Fenvinix.OutTxt
        Me.Label126 = New System.Windows.Forms.Label
        Me.OutTxt40 = New Global.Fenvinix.OutTxt
        Me.Label129 = New System.Windows.Forms.Label
        Me.ComboKodnovr = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.OutTxt38 = New Global.Fenvinix.OutTxt
        Me.OutTxt25 = New Global.Fenvinix.OutTxt
        Me.InTxt25 = New Global.Fenvinix.InTxt
        Me.InTxt24 = New Global.Fenvinix.InTxt
        Me.Label128 = New System.Windows.Forms.Label
        Me.KolKotlov = New Global.Fenvinix.InTxt
        Me.Label127 = New System.Windows.Forms.Label
        Me.MoshKotla = New Global.Fenvinix.InTxt
        Me.DopTepNagr = New Global.Fenvinix.InTxt
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Mowe = New System.Windows.Forms.Label
        Me.Licenze = New System.Windows.Forms.Panel
        Me.TabLS = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.W_SmallBut1 = New Global.Fenvinix.SmallBut
        Me.W_Button7 = New Global.Fenvinix.SineBut
        Me.W_Button6 = New Global.Fenvinix.SineBut
        Me.W_Button5 = New Global.Fenvinix.SineBut
        Me.W_Button4 = New Global.Fenvinix.SineBut
        Me.W_Button3 = New Global.Fenvinix.SineBut
        Me.W_Button2 = New Global.Fenvinix.SineBut
        Me.W_Button1 = New Global.Fenvinix.SineBut
        Me.Spravka = New Global.Fenvinix.webpag
        Me.Novosti = New Global.Fenvinix.webpag
        Me.Clocker1 = New Global.Fenvinix.clocker
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.TextLS = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.LicLabFree = New System.Windows.Forms.Label
        Me.Obshie.SuspendLayout()
        CType(Me.Klimatic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DKlimat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dregions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DNaznachenie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DVoda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Parame.SuspendLayout()
        Me.Otoplen.SuspendLayout()
        Me.Teploizol.SuspendLayout()
        Me.Vodoprovod.SuspendLayout()
        Me.TabVoda.SuspendLayout()
        Me.TabRash.SuspendLayout()
        Me.TabNagr.SuspendLayout()
        Me.TabTrub.SuspendLayout()
        Me.Gazosnabjenie.SuspendLayout()
        Me.Licenze.SuspendLayout()
        Me.TabLS.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Obshie
        '
        Me.Obshie.BackColor = System.Drawing.Color.Transparent
        Me.Obshie.Controls.Add(Me.PritVozduha)
        Me.Obshie.Controls.Add(Me.ChPritKrat)
        Me.Obshie.Controls.Add(Me.ChPritZhilp)
        Me.Obshie.Controls.Add(Me.ChPotBezCherd)
        Me.Obshie.Controls.Add(Me.ChPotCherd)
        Me.Obshie.Controls.Add(Me.ChPolPrzd)
        Me.Obshie.Controls.Add(Me.ChPolPdvl)
        Me.Obshie.Controls.Add(Me.ChOkDv)
        Me.Obshie.Controls.Add(Me.ChStena)
        Me.Obshie.Controls.Add(Me.TipPomesh)
        Me.Obshie.Controls.Add(Me.Label54)
        Me.Obshie.Controls.Add(Me.Label7)
        Me.Obshie.Controls.Add(Me.Label6)
        Me.Obshie.Controls.Add(Me.Label5)
        Me.Obshie.Controls.Add(Me.Label4)
        Me.Obshie.Controls.Add(Me.Label10)
        Me.Obshie.Controls.Add(Me.Label52)
        Me.Obshie.Controls.Add(Me.Label13)
        Me.Obshie.Controls.Add(Me.Text_PUNKT)
        Me.Obshie.Controls.Add(Me.PloNarSteny)
        Me.Obshie.Controls.Add(Me.PritokKratnost)
        Me.Obshie.Controls.Add(Me.PritokPloshad)
        Me.Obshie.Controls.Add(Me.Label12)
        Me.Obshie.Controls.Add(Me.Label51)
        Me.Obshie.Controls.Add(Me.Label11)
        Me.Obshie.Controls.Add(Me.Label3)
        Me.Obshie.Controls.Add(Me.Label8)
        Me.Obshie.Controls.Add(Me.KratVO)
        Me.Obshie.Controls.Add(Me.ZhilPlosh)
        Me.Obshie.Controls.Add(Me.VnutrTemp)
        Me.Obshie.Controls.Add(Me.PloshOkon)
        Me.Obshie.Controls.Add(Me.DlinNarSteny)
        Me.Obshie.Controls.Add(Me.Objiom)
        Me.Obshie.Controls.Add(Me.Visota)
        Me.Obshie.Controls.Add(Me.Ploshad)
        Me.Obshie.Controls.Add(Me.Label73)
        Me.Obshie.ForeColor = System.Drawing.Color.Black
        Me.Obshie.Location = New System.Drawing.Point(15, 73)
        Me.Obshie.Name = "Obshie"
        Me.Obshie.Size = New System.Drawing.Size(582, 148)
        Me.Obshie.TabIndex = 6
        Me.Obshie.Tag = "1"
        '
        'PritVozduha
        '
        Me.PritVozduha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PritVozduha.Location = New System.Drawing.Point(149, 119)
        Me.PritVozduha.Name = "PritVozduha"
        Me.PritVozduha.Size = New System.Drawing.Size(53, 26)
        Me.PritVozduha.TabIndex = 0
        Me.PritVozduha.TabStop = False
        Me.PritVozduha.Tag = "<A10>"
        '
        'ChPritKrat
        '
        Me.ChPritKrat.AutoSize = True
        Me.ChPritKrat.BackColor = System.Drawing.Color.Transparent
        Me.ChPritKrat.Location = New System.Drawing.Point(402, 129)
        Me.ChPritKrat.Name = "ChPritKrat"
        Me.ChPritKrat.Size = New System.Drawing.Size(182, 17)
        Me.ChPritKrat.TabIndex = 18
        Me.ChPritKrat.Text = "Приток воздуха (по кратности)"
        Me.ChPritKrat.UseVisualStyleBackColor = False
        '
        'ChPritZhilp
        '
        Me.ChPritZhilp.AutoSize = True
        Me.ChPritZhilp.BackColor = System.Drawing.Color.Transparent
        Me.ChPritZhilp.Location = New System.Drawing.Point(402, 114)
        Me.ChPritZhilp.Name = "ChPritZhilp"
        Me.ChPritZhilp.Size = New System.Drawing.Size(180, 17)
        Me.ChPritZhilp.TabIndex = 17
        Me.ChPritZhilp.Text = "Приток воздуха (по жил.площ)"
        Me.ChPritZhilp.UseVisualStyleBackColor = False
        '
        'ChPotBezCherd
        '
        Me.ChPotBezCherd.AutoSize = True
        Me.ChPotBezCherd.BackColor = System.Drawing.Color.Transparent
        Me.ChPotBezCherd.Location = New System.Drawing.Point(402, 99)
        Me.ChPotBezCherd.Name = "ChPotBezCherd"
        Me.ChPotBezCherd.Size = New System.Drawing.Size(140, 17)
        Me.ChPotBezCherd.TabIndex = 16
        Me.ChPotBezCherd.Text = "Потолок (без чердака)"
        Me.ChPotBezCherd.UseVisualStyleBackColor = False
        '
        'ChPotCherd
        '
        Me.ChPotCherd.AutoSize = True
        Me.ChPotCherd.BackColor = System.Drawing.Color.Transparent
        Me.ChPotCherd.Location = New System.Drawing.Point(402, 84)
        Me.ChPotCherd.Name = "ChPotCherd"
        Me.ChPotCherd.Size = New System.Drawing.Size(136, 17)
        Me.ChPotCherd.TabIndex = 15
        Me.ChPotCherd.Text = "Потолок (с чердаком)"
        Me.ChPotCherd.UseVisualStyleBackColor = False
        '
        'ChPolPrzd
        '
        Me.ChPolPrzd.AutoSize = True
        Me.ChPolPrzd.BackColor = System.Drawing.Color.Transparent
        Me.ChPolPrzd.Location = New System.Drawing.Point(402, 69)
        Me.ChPolPrzd.Name = "ChPolPrzd"
        Me.ChPolPrzd.Size = New System.Drawing.Size(126, 17)
        Me.ChPolPrzd.TabIndex = 14
        Me.ChPolPrzd.Text = "Пол (над проездом)"
        Me.ChPolPrzd.UseVisualStyleBackColor = False
        '
        'ChPolPdvl
        '
        Me.ChPolPdvl.AutoSize = True
        Me.ChPolPdvl.BackColor = System.Drawing.Color.Transparent
        Me.ChPolPdvl.Location = New System.Drawing.Point(402, 54)
        Me.ChPolPdvl.Name = "ChPolPdvl"
        Me.ChPolPdvl.Size = New System.Drawing.Size(126, 17)
        Me.ChPolPdvl.TabIndex = 13
        Me.ChPolPdvl.Text = "Пол (над подвалом)"
        Me.ChPolPdvl.UseVisualStyleBackColor = False
        '
        'ChOkDv
        '
        Me.ChOkDv.AutoSize = True
        Me.ChOkDv.BackColor = System.Drawing.Color.Transparent
        Me.ChOkDv.Location = New System.Drawing.Point(402, 39)
        Me.ChOkDv.Name = "ChOkDv"
        Me.ChOkDv.Size = New System.Drawing.Size(94, 17)
        Me.ChOkDv.TabIndex = 12
        Me.ChOkDv.Text = "Окна и двери"
        Me.ChOkDv.UseVisualStyleBackColor = False
        '
        'ChStena
        '
        Me.ChStena.AutoSize = True
        Me.ChStena.BackColor = System.Drawing.Color.Transparent
        Me.ChStena.Location = New System.Drawing.Point(402, 24)
        Me.ChStena.Name = "ChStena"
        Me.ChStena.Size = New System.Drawing.Size(58, 17)
        Me.ChStena.TabIndex = 11
        Me.ChStena.Text = "Стены"
        Me.ChStena.UseVisualStyleBackColor = False
        '
        'TipPomesh
        '
        Me.TipPomesh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TipPomesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipPomesh.FormattingEnabled = True
        Me.TipPomesh.Items.AddRange(New Object() {"Жилое, лечебное, детское ...", "Административное, бытовое ...", "Производственное ..."})
        Me.TipPomesh.Location = New System.Drawing.Point(76, 26)
        Me.TipPomesh.Name = "TipPomesh"
        Me.TipPomesh.Size = New System.Drawing.Size(194, 21)
        Me.TipPomesh.TabIndex = 1
        Me.TipPomesh.Tag = "2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(32, 126)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(114, 13)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "Приток воздуха, м³/ч"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Площадь окон (дверей), м²"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(202, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Длина наружной стены, м"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(213, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(131, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "                        Объем, м³"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(284, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Высота, м"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(409, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Расчет теплопотерь через:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(141, 13)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "Кратность воздухообмена"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(236, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 26)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Площадь наружной" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "стены, м²" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Text_PUNKT
        '
        Me.Text_PUNKT.BackColor = System.Drawing.Color.White
        Me.Text_PUNKT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DKlimat, "Punkt", True))
        Me.Text_PUNKT.Location = New System.Drawing.Point(118, 3)
        Me.Text_PUNKT.Name = "Text_PUNKT"
        Me.Text_PUNKT.ReadOnly = True
        Me.Text_PUNKT.Size = New System.Drawing.Size(148, 20)
        Me.Text_PUNKT.TabIndex = 0
        Me.Text_PUNKT.TabStop = False
        Me.Text_PUNKT.Tag = "<B4>"
        '
        'Klimatic
        '
        Me.Klimatic.DataSetName = "NewDataSet"
        Me.Klimatic.Relations.AddRange(New System.Data.DataRelation() {New System.Data.DataRelation("Relation1", "regions", "Klimat", New String() {"index"}, New String() {"Region"}, False), New System.Data.DataRelation("KK1", "Naznachenie", "Materials", New String() {"K1"}, New String() {"Nazn"}, False), New System.Data.DataRelation("KK2", "Naznachenie", "Materials", New String() {"K2"}, New String() {"Nazn"}, False), New System.Data.DataRelation("KK3", "Naznachenie", "Materials", New String() {"K3"}, New String() {"Nazn"}, False), New System.Data.DataRelation("KK4", "Naznachenie", "Materials", New String() {"K4"}, New String() {"Nazn"}, False)})
        Me.Klimatic.Tables.AddRange(New System.Data.DataTable() {Me.DKlimat, Me.Dregions, Me.DMaterials, Me.DNaznachenie, Me.DVoda})
        '
        'DKlimat
        '
        Me.DKlimat.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21})
        Me.DKlimat.TableName = "Klimat"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "index"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Region"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Punkt"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "tn"
        Me.DataColumn4.DataType = GetType(Single)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "pr"
        Me.DataColumn5.DataType = GetType(Single)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "sr"
        Me.DataColumn6.DataType = GetType(Single)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "sv"
        Me.DataColumn7.DataType = GetType(Single)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "m1"
        Me.DataColumn10.DataType = GetType(Single)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "m2"
        Me.DataColumn11.DataType = GetType(Single)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "m3"
        Me.DataColumn12.DataType = GetType(Single)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "m4"
        Me.DataColumn13.DataType = GetType(Single)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "m5"
        Me.DataColumn14.DataType = GetType(Single)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "m6"
        Me.DataColumn15.DataType = GetType(Single)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "m7"
        Me.DataColumn16.DataType = GetType(Single)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "m8"
        Me.DataColumn17.DataType = GetType(Single)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "m9"
        Me.DataColumn18.DataType = GetType(Single)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "m10"
        Me.DataColumn19.DataType = GetType(Single)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "m11"
        Me.DataColumn20.DataType = GetType(Single)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "m12"
        Me.DataColumn21.DataType = GetType(Single)
        '
        'Dregions
        '
        Me.Dregions.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn8, Me.DataColumn9})
        Me.Dregions.TableName = "regions"
        '
        'DataColumn8
        '
        Me.DataColumn8.AllowDBNull = False
        Me.DataColumn8.ColumnName = "index"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Region"
        '
        'DMaterials
        '
        Me.DMaterials.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn39})
        Me.DMaterials.TableName = "Materials"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "Nazn"
        Me.DataColumn22.DataType = GetType(Integer)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "Nazvanie"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "Plotn"
        Me.DataColumn24.DataType = GetType(Single)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "UdTeplEm"
        Me.DataColumn25.DataType = GetType(Single)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "KoTepPro"
        Me.DataColumn26.DataType = GetType(Single)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "RMOVMA"
        Me.DataColumn27.DataType = GetType(Single)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "RMOVMB"
        Me.DataColumn28.DataType = GetType(Single)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "TeploprovA"
        Me.DataColumn29.DataType = GetType(Single)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "TeploprovB"
        Me.DataColumn30.DataType = GetType(Single)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "TeplousvA"
        Me.DataColumn31.DataType = GetType(Single)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "TeplousvB"
        Me.DataColumn32.DataType = GetType(Single)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "ParopronAB"
        Me.DataColumn33.DataType = GetType(Single)
        '
        'DataColumn39
        '
        Me.DataColumn39.AllowDBNull = False
        Me.DataColumn39.ColumnName = "index"
        Me.DataColumn39.DataType = GetType(Integer)
        '
        'DNaznachenie
        '
        Me.DNaznachenie.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38})
        Me.DNaznachenie.TableName = "Naznachenie"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "K1"
        Me.DataColumn34.DataType = GetType(Integer)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "K2"
        Me.DataColumn35.DataType = GetType(Integer)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "K3"
        Me.DataColumn36.DataType = GetType(Integer)
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "K4"
        Me.DataColumn37.DataType = GetType(Integer)
        '
        'DataColumn38
        '
        Me.DataColumn38.AllowDBNull = False
        Me.DataColumn38.ColumnName = "index"
        Me.DataColumn38.DataType = GetType(Integer)
        '
        'DVoda
        '
        Me.DVoda.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52})
        Me.DVoda.TableName = "Voda"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "index"
        Me.DataColumn40.DataType = GetType(Integer)
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "Vodopotrebiteli"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "Izmeritel"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "NRVSSO"
        Me.DataColumn43.DataType = GetType(Single)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "NRVSSG"
        Me.DataColumn44.DataType = GetType(Single)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "NRVSNO"
        Me.DataColumn45.DataType = GetType(Single)
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "NRVSNG"
        Me.DataColumn46.DataType = GetType(Single)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "NRVCNO"
        Me.DataColumn47.DataType = GetType(Single)
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "NRVCNG"
        Me.DataColumn48.DataType = GetType(Single)
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "RVLSO"
        Me.DataColumn49.DataType = GetType(Single)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "RVLSG"
        Me.DataColumn50.DataType = GetType(Single)
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "RVLCO"
        Me.DataColumn51.DataType = GetType(Single)
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "RVLCG"
        Me.DataColumn52.DataType = GetType(Single)
        '
        'PloNarSteny
        '
        Me.PloNarSteny.BackColor = System.Drawing.Color.Transparent
        Me.PloNarSteny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PloNarSteny.Location = New System.Drawing.Point(344, 121)
        Me.PloNarSteny.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PloNarSteny.Name = "PloNarSteny"
        Me.PloNarSteny.Size = New System.Drawing.Size(53, 22)
        Me.PloNarSteny.TabIndex = 10
        Me.PloNarSteny.Tag = "<A3>{0}[gsop](0/25000)"
        '
        'PritokKratnost
        '
        Me.PritokKratnost.AutoSize = True
        Me.PritokKratnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PritokKratnost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PritokKratnost.Location = New System.Drawing.Point(213, 63)
        Me.PritokKratnost.Name = "PritokKratnost"
        Me.PritokKratnost.Size = New System.Drawing.Size(131, 12)
        Me.PritokKratnost.TabIndex = 6
        Me.PritokKratnost.Text = "(приток = Объем х Кратность)"
        '
        'PritokPloshad
        '
        Me.PritokPloshad.AutoSize = True
        Me.PritokPloshad.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PritokPloshad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PritokPloshad.Location = New System.Drawing.Point(36, 110)
        Me.PritokPloshad.Name = "PritokPloshad"
        Me.PritokPloshad.Size = New System.Drawing.Size(111, 12)
        Me.PritokPloshad.TabIndex = 6
        Me.PritokPloshad.Text = "(приток 3 м³/ч на 1 кв. м.)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Жилая площадъ, м²"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(1, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 26)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Тип здания" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(помещения)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(148, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Внутренняя температура °C"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(271, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Площадь, м²"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(0, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Общие данные"
        '
        'KratVO
        '
        Me.KratVO.BackColor = System.Drawing.Color.Transparent
        Me.KratVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KratVO.Location = New System.Drawing.Point(155, 73)
        Me.KratVO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KratVO.Name = "KratVO"
        Me.KratVO.Size = New System.Drawing.Size(42, 22)
        Me.KratVO.TabIndex = 3
        Me.KratVO.Tag = "<A9>{1,5}[pritok](0/10)"
        '
        'ZhilPlosh
        '
        Me.ZhilPlosh.BackColor = System.Drawing.Color.Transparent
        Me.ZhilPlosh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ZhilPlosh.Location = New System.Drawing.Point(155, 97)
        Me.ZhilPlosh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZhilPlosh.Name = "ZhilPlosh"
        Me.ZhilPlosh.Size = New System.Drawing.Size(42, 22)
        Me.ZhilPlosh.TabIndex = 4
        Me.ZhilPlosh.Tag = "<A2>{60}[pritok](0/12000)"
        '
        'VnutrTemp
        '
        Me.VnutrTemp.BackColor = System.Drawing.Color.Transparent
        Me.VnutrTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.VnutrTemp.Location = New System.Drawing.Point(155, 49)
        Me.VnutrTemp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VnutrTemp.Name = "VnutrTemp"
        Me.VnutrTemp.Size = New System.Drawing.Size(42, 22)
        Me.VnutrTemp.TabIndex = 2
        Me.VnutrTemp.Tag = "<A1>[gsop]{18}(12/120)"
        '
        'PloshOkon
        '
        Me.PloshOkon.BackColor = System.Drawing.Color.Transparent
        Me.PloshOkon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PloshOkon.Location = New System.Drawing.Point(344, 97)
        Me.PloshOkon.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PloshOkon.Name = "PloshOkon"
        Me.PloshOkon.Size = New System.Drawing.Size(53, 22)
        Me.PloshOkon.TabIndex = 9
        Me.PloshOkon.Tag = "<A8>{5}(0/5000)[plonar]"
        '
        'DlinNarSteny
        '
        Me.DlinNarSteny.BackColor = System.Drawing.Color.Transparent
        Me.DlinNarSteny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DlinNarSteny.Location = New System.Drawing.Point(344, 74)
        Me.DlinNarSteny.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DlinNarSteny.Name = "DlinNarSteny"
        Me.DlinNarSteny.Size = New System.Drawing.Size(53, 22)
        Me.DlinNarSteny.TabIndex = 8
        Me.DlinNarSteny.Tag = "<A7>{12}(0/500)[plonar]"
        '
        'Objiom
        '
        Me.Objiom.BackColor = System.Drawing.Color.Transparent
        Me.Objiom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Objiom.Location = New System.Drawing.Point(344, 50)
        Me.Objiom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Objiom.Name = "Objiom"
        Me.Objiom.Size = New System.Drawing.Size(53, 22)
        Me.Objiom.TabIndex = 7
        Me.Objiom.Tag = "<A6>[pritok](2/1200000)"
        '
        'Visota
        '
        Me.Visota.BackColor = System.Drawing.Color.Transparent
        Me.Visota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Visota.Location = New System.Drawing.Point(344, 26)
        Me.Visota.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Visota.Name = "Visota"
        Me.Visota.Size = New System.Drawing.Size(53, 22)
        Me.Visota.TabIndex = 6
        Me.Visota.Tag = "<A5>[plonar]{3,3}(2/40)"
        '
        'Ploshad
        '
        Me.Ploshad.BackColor = System.Drawing.Color.Transparent
        Me.Ploshad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Ploshad.Location = New System.Drawing.Point(344, 3)
        Me.Ploshad.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ploshad.Name = "Ploshad"
        Me.Ploshad.Size = New System.Drawing.Size(53, 22)
        Me.Ploshad.TabIndex = 5
        Me.Ploshad.Tag = "<A4>[obiom]{72}(1/24000)"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.Location = New System.Drawing.Point(114, 1)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(156, 25)
        Me.Label73.TabIndex = 13
        '
        'Parame
        '
        Me.Parame.BackColor = System.Drawing.Color.Transparent
        Me.Parame.Controls.Add(Me.Label17)
        Me.Parame.Controls.Add(Me.Label16)
        Me.Parame.Controls.Add(Me.Label23)
        Me.Parame.Controls.Add(Me.Label22)
        Me.Parame.Controls.Add(Me.Label20)
        Me.Parame.Controls.Add(Me.Label1)
        Me.Parame.Controls.Add(Me.Label24)
        Me.Parame.Controls.Add(Me.Label18)
        Me.Parame.Controls.Add(Me.Label15)
        Me.Parame.Controls.Add(Me.SredNar)
        Me.Parame.Controls.Add(Me.RasNar)
        Me.Parame.Controls.Add(Me.ProdOP)
        Me.Parame.Controls.Add(Me.Label2)
        Me.Parame.Controls.Add(Me.Punkt)
        Me.Parame.Controls.Add(Me.Oblast)
        Me.Parame.Controls.Add(Me.OutTxt10)
        Me.Parame.Controls.Add(Me.OutTxt9)
        Me.Parame.Controls.Add(Me.OutTxt5)
        Me.Parame.Controls.Add(Me.OutTxt8)
        Me.Parame.Controls.Add(Me.OutTxt4)
        Me.Parame.Controls.Add(Me.OutTxt7)
        Me.Parame.Controls.Add(Me.OutTxt3)
        Me.Parame.Controls.Add(Me.OutTxt6)
        Me.Parame.Controls.Add(Me.OutTxt2)
        Me.Parame.Controls.Add(Me.OutTxt1)
        Me.Parame.Controls.Add(Me.Label14)
        Me.Parame.Controls.Add(Me.Label21)
        Me.Parame.Controls.Add(Me.Label19)
        Me.Parame.Controls.Add(Me.Label9)
        Me.Parame.Location = New System.Drawing.Point(15, 231)
        Me.Parame.Name = "Parame"
        Me.Parame.Size = New System.Drawing.Size(582, 148)
        Me.Parame.TabIndex = 7
        Me.Parame.Tag = "W_1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 24)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Средняя наружная" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "температура ОП, °C"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 24)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Расчетная наружная" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "температура ОП, °C"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(253, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 12)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Окна/двери/витражи"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.Location = New System.Drawing.Point(252, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 24)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Покрытие или пере-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "крытие над проездом"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.Location = New System.Drawing.Point(246, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 24)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Чердачное перекрытие" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "или пол над подлвалом"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(316, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Стена"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(486, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 36)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Удельный расход" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "тепла на приточный" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "воздух, Вт/(м³/ч)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(166, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 36)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Градусо-сутки" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "отопительного" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "периода"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 24)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Продолжительность" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "отопительного сезона"
        '
        'SredNar
        '
        Me.SredNar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SredNar.Location = New System.Drawing.Point(104, 121)
        Me.SredNar.Name = "SredNar"
        Me.SredNar.ReadOnly = True
        Me.SredNar.Size = New System.Drawing.Size(48, 20)
        Me.SredNar.TabIndex = 0
        Me.SredNar.TabStop = False
        Me.SredNar.Tag = "<A3>"
        '
        'RasNar
        '
        Me.RasNar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RasNar.Location = New System.Drawing.Point(104, 96)
        Me.RasNar.Name = "RasNar"
        Me.RasNar.ReadOnly = True
        Me.RasNar.Size = New System.Drawing.Size(48, 20)
        Me.RasNar.TabIndex = 0
        Me.RasNar.TabStop = False
        Me.RasNar.Tag = "<A2>"
        '
        'ProdOP
        '
        Me.ProdOP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
