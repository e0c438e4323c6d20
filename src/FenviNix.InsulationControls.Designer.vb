Partial Class FenviNix
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboVOs As System.Windows.Forms.ComboBox
    Friend WithEvents ComboNKs As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTIs As System.Windows.Forms.ComboBox
    Friend WithEvents ComboNOs As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents KTVOs As System.Windows.Forms.TextBox
    Friend WithEvents KTNKs As System.Windows.Forms.TextBox
    Friend WithEvents KTTIs As System.Windows.Forms.TextBox
    Friend WithEvents KTNOs As System.Windows.Forms.TextBox
    Friend WithEvents ButPodbTI As System.Windows.Forms.Button
    Friend WithEvents OutTxt23 As Global.Fenvinix.OutTxt
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComboTI As System.Windows.Forms.ComboBox
    Friend WithEvents OutTxt18 As Global.Fenvinix.OutTxt
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents DMaterials As System.Data.DataTable
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents K1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndexDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DNaznachenie As System.Data.DataTable
    ''' <summary>
    ''' The materials of each layer's group (relations KK1..KK4), one view a combo, so that each
    ''' combo keeps its own position.
    ''' </summary>
    Friend ViewKK1, ViewKK2, ViewKK3, ViewKK4 As System.Data.DataView
    Friend WithEvents LabPodbTI As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents OutTxt24 As Global.Fenvinix.OutTxt
    Friend WithEvents Text_PUNKT As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Vodoprovod As System.Windows.Forms.Panel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboVodZdan As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents DVoda As System.Data.DataTable
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents OChPVOg As Global.Fenvinix.InTxt
    Friend WithEvents OChPVO As Global.Fenvinix.InTxt
    Friend WithEvents KolPotrVO As Global.Fenvinix.InTxt
    Friend WithEvents InTxt14 As Global.Fenvinix.InTxt
    Friend WithEvents Label79 As System.Windows.Forms.Label
End Class
