' Insulation, water and gas sheets, for Moscow and a residential building (see CalcTests).
<Collection("App")>
Public Class SheetTests
    Private ReadOnly app As AppFixture

    ''' <summary>
    ''' Moscow is entered again before each test, because the shared form keeps whatever earlier
    ''' test classes set.
    ''' </summary>
    Public Sub New(ByVal app As AppFixture)
        Me.app = app
        app.Moskva()
    End Sub

    <Fact>
    Public Sub The_assembly_gives_its_resistance_and_the_pick_just_meets_Rreq()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   ' W_Button4 opens the insulation panel, Teploizol.
                   f.W_Button4.PerformClick()
                   f.ComboTI.SelectedIndex = 0
                   ' 1/8,7 + 1/23 + 0,02/0,93 + 0,05/0,07 + 0,33/0,81 + 0,02/0,93.
                   Vvod(f.TolTI, "50")
                   ' The layers sum to 1,323, and 46 / 1,323 = 34,766 gives D2.
                   Assert.Equal(1.323, Cell(f.Teploizol, "D1"))
                   Assert.Equal(34.766, Cell(f.Teploizol, "D2"))
                   ' Wall: Rreq 2,98; 166 mm gives 2,9803, 165 mm would give 2,966.
                   f.ButPodbTI.PerformClick()
                   Assert.Equal(2.98, Cell(f.Teploizol, "A2"))
                   ' C2 is the thickness picked for the wall's 2,98: the layers other than the 50
                   ' mm insulation give 0,609, and (2,98 − 0,609) × 0,07 = 0,166 m.
                   Assert.Equal(166, Cell(f.Teploizol, "C2"))
                   ' Ceiling under an attic: Rreq 3,932; without one, the covering's 4,458.
                   f.ChPotCherd.Checked = True
                   f.ComboTI.SelectedIndex = 2
                   Assert.Equal(3.932, Cell(f.Teploizol, "A2"))
                   ' No click is made here: changing the element repicks by itself, since (3,932 −
                   ' 0,609) × 0,07 = 0,2326 rounds up to 233 mm.
                   Assert.Equal(233, Cell(f.Teploizol, "C2"))
                   f.ChPotBezCherd.Checked = True
                   f.ButPodbTI.PerformClick()
                   ' (4,458 − 0,609) × 0,07 = 0,2694 m rounds up to 270 mm.
                   Assert.Equal(270, Cell(f.Teploizol, "C2"))
                   f.ChPotCherd.Checked = True
                   ' The attic box and the wall element are put back for the other tests.
                   f.ComboTI.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub Water_flows_loads_heater_and_pipes_for_a_residential_case()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   ' Baths 1500-1700 mm with showers: 3 residents, 4 fixtures, 3 of them hot.
                   f.ComboVodZdan.SelectedIndex = 7
                   f.RadioBoiler.Checked = True
                   Vvod(f.KolPotrVO, "3")
                   Vvod(f.OChPVO, "4")
                   Vvod(f.OChPVOg, "3")
                   Vvod(f.InTxt14, "24")
                   Vvod(f.InTxt17, "5")
                   Vvod(f.InTxt18, "55")
                   Vvod(f.InTxt21, "0")
                   Vvod(f.TN_GVS, "10,6")
                   Dim tr As TabPage = f.TabRash, tn As TabPage = f.TabNagr
                   ' P = 15,6·3/(0,3·4·3600), α(0,0433) = 0,267: q = 5·0,3·0,267; hot likewise.
                   Assert.Equal({0.401, 0.229, 0.265}, {Cell(tr, "B1"), Cell(tr, "B2"), Cell(tr, "B3")})
                   Assert.Equal({0.604, 0.397}, {Cell(tr, "D1"), Cell(tr, "D3")})
                   Assert.Equal({0.031, 0.75, 0.315}, {Cell(tr, "C1"), Cell(tr, "E1"), Cell(tr, "E3")})
                   ' Storage heater: 1,16·0,397·50; the tank covers (23,026 − 10,6) kW for an hour.
                   Assert.Equal(23.026, Cell(tn, "A1"))
                   ' The tank covers 23,026 − 10,6 = 12,426 for an hour, and 12,426 / (1,16 × 50)
                   ' = 0,214.
                   Assert.Equal(0.214, Cell(tn, "A4"))
                   f.RadioProtok.Checked = True
                   Assert.Equal(55.332, Cell(tn, "A1"))
                   ' A flow-through heater has no tank, so A4 drops to 0.
                   Assert.Equal(0, Cell(tn, "A4"))
                   ' Storage is restored because the gas test reads TabNagr A1.
                   f.RadioBoiler.Checked = True
                   ' The pipe page's defaults: 1 m long, local losses 0,3.
                   f.W_Button5.PerformClick()
                   f.TabVoda.SelectedTab = f.TabTrub
                   f.ComboTrubVoda.SelectedIndex = 0
                   Vvod(f.InTxt20, "1,13")
                   f.RadioHol.Checked = True
                   ' Each flow choice in turn is given a larger pipe, as the next asserts show.
                   Assert.Equal("PP-R 25x4,2", f.TrubaVodaName.Text)
                   f.RadioGor.Checked = True
                   Assert.Equal("PP-R 32x5,4", f.TrubaVodaName.Text)
                   f.RadioObsh.Checked = True
                   Assert.Equal("PP-R 40x6,7", f.TrubaVodaName.Text)
                   ' i = λ/d·v²/2g at 0,72 m/s in 26,6 mm (λ 0,0301 at 5 °C), times 1 m and 1,3.
                   Assert.InRange(Cell(f.TabTrub, "A3"), 0.038, 0.04)
               End Sub)
    End Sub

    <Fact>
    Public Sub Gas_loads_follow_their_boxes_and_give_the_hourly_flow()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   Dim gs As Panel = f.Gazosnabjenie
                   f.CheckOtopl.Checked = True
                   f.CheckGVS.Checked = True
                   Vvod(f.DopTepNagr, "1")
                   ' With both boxes ticked, the gas loads take the heating total and the
                   ' hot-water load from their sheets.
                   Assert.Equal(Cell(f.Otoplen, "A8"), Cell(gs, "A1"))
                   Assert.Equal(Cell(f.TabNagr, "A1"), Cell(gs, "A2"))
                   f.CheckOtopl.Checked = False
                   Assert.Equal(0, Cell(gs, "A1"))
                   ' A4 is the hot-water load plus the 1 of DopTepNagr.
                   Assert.Equal(Cell(gs, "A2") + 1, Cell(gs, "A4"), 3)
                   ' Simultaneity 0,85 needs two boilers or more.
                   Vvod(f.MoshKotla, "24")
                   Vvod(f.KolKotlov, "1")
                   f.ComboKodnovr.SelectedIndex = 1
                   Assert.Equal(0, f.ComboKodnovr.SelectedIndex)
                   ' With one boiler, B4 is 24 × 1.
                   Assert.Equal(24, Cell(gs, "B4"))
                   ' By power: 24 kW · 860 / (8000 kcal/nm³ · 0,9).
                   f.RadioISXmosh.Checked = True
                   Assert.Equal(2.867, Cell(gs, "C2"))
                   Vvod(f.KolKotlov, "2")
                   f.ComboKodnovr.SelectedIndex = 1
                   ' With two boilers and simultaneity 0,85: 2 × 24 × 0,85 = 40,8.
                   Assert.Equal(40.8, Cell(gs, "B4"))
                   ' By load: 36 kW.
                   f.CheckGVS.Checked = False
                   Vvod(f.DopTepNagr, "36")
                   f.RadioISXnagr.Checked = True
                   ' 36 × 860 / (8000 × 0,9) = 30960 / 7200 = 4,3.
                   Assert.Equal(4.3, Cell(gs, "C2"))
                   Assert.InRange(Cell(gs, "E3"), 0.001, 600)
                   ' These steps put back the single boiler, no extra load, both boxes ticked and
                   ' sizing by power.
                   f.ComboKodnovr.SelectedIndex = 0
                   Vvod(f.KolKotlov, "1")
                   Vvod(f.DopTepNagr, "0")
                   f.CheckOtopl.Checked = True
                   f.CheckGVS.Checked = True
                   f.RadioISXmosh.Checked = True
               End Sub)
    End Sub

End Class
