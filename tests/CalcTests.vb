' Hand-checked results for Moscow (tн −28 °C, 214 days at −3,1 °C), 18 °C inside, a residential
' building: degree-days (18 + 3,1)·214 = 4515,4.
<Collection("App")>
Public Class CalcTests
    ''' <summary>
    ''' xUnit shares one AppFixture, and with it one running program, across every class in
    ''' collection "App". Each test therefore resets what it changes so that later tests find the
    ''' same inputs.
    ''' </summary>
    Private ReadOnly app As AppFixture

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Moscow and these four inputs are entered again
    ''' before every test, whatever earlier tests left.
    ''' </summary>
    Public Sub New(ByVal app As AppFixture)
        Me.app = app
        app.Moskva()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   Vvod(f.DlinNarSteny, "20")
                   Vvod(f.Visota, "3")
                   Vvod(f.PloshOkon, "10")
                   Vvod(f.Ploshad, "100")
               End Sub)
    End Sub

    <Fact>
    Public Sub General_data_gives_wall_area_volume_and_supply_air_by_the_ticked_rule()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   ' A3 is the 20 × 3 m wall less the 10 m² of windows, 60 − 10 = 50; A6 is 100 m²
                   ' × 3 m = 300.
                   Assert.Equal(50, Cell(f.Obshie, "A3"))
                   Assert.Equal(300, Cell(f.Obshie, "A6"))
                   f.ChPritKrat.Checked = True
                   Vvod(f.KratVO, "1,5")
                   ' With the air-change box ticked, A10 is 1,5 × 300 m³ = 450.
                   Assert.Equal(450, Cell(f.Obshie, "A10"))
                   f.ChPritZhilp.Checked = True
                   Vvod(f.ZhilPlosh, "60")
                   ' With the living-area box ticked as well, A10 follows it instead: 60 × 3 =
                   ' 180.
                   Assert.Equal(180, Cell(f.Obshie, "A10"))
               End Sub)
    End Sub

    <Fact>
    Public Sub The_punkt_and_building_type_give_degree_days_and_required_resistances()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   Assert.Equal({214, -28, -3.1, 4515.4}, {Cell(f.Parame, "A1"), Cell(f.Parame, "A2"), Cell(f.Parame, "A3"), Cell(f.Parame, "A4")})
                   ' These are the required resistances that the heat-loss test divides by: B1 for
                   ' the wall, B2 for the covering, B3 for the attic ceiling and the floor, and B4
                   ' for the windows.
                   Assert.Equal({2.98, 4.458, 3.932, 0.489}, {Cell(f.Parame, "B1"), Cell(f.Parame, "B2"), Cell(f.Parame, "B3"), Cell(f.Parame, "B4")})
                   Assert.Equal(15.436, Cell(f.Parame, "C1"))
                   Assert.Equal(18.651, Cell(f.Parame, "D1"))
                   ' The outside design temperature reaches the insulation sheet as its A1.
                   Assert.Equal(-28, Cell(f.Teploizol, "A1"))
                   f.TipPomesh.SelectedIndex = 2
                   Assert.Equal({1.903, 2.629, 1.903, 0.313}, {Cell(f.Parame, "B1"), Cell(f.Parame, "B2"), Cell(f.Parame, "B3"), Cell(f.Parame, "B4")})
                   ' Index 0 is put back because the other tests assume the residential values.
                   f.TipPomesh.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub Heat_losses_count_the_ticked_elements_and_give_the_water_flow()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   f.ChPritZhilp.Checked = False
                   f.ChPritKrat.Checked = False
                   f.ChStena.Checked = True
                   f.ChOkDv.Checked = True
                   f.ChPotCherd.Checked = True
                   f.ChPolPdvl.Checked = True
                   Vvod(f.DopTPO, "0")
                   ' 50 m² × 46/2,98; 100 m² × 46/3,932 twice; 10 m² × 46/0,489; no supply air.
                   Assert.Equal({0.772, 1.17, 1.17, 0.941, 0}, {Cell(f.Otoplen, "A1"), Cell(f.Otoplen, "A2"), Cell(f.Otoplen, "A3"), Cell(f.Otoplen, "A4"), Cell(f.Otoplen, "A5")})
                   ' A6 sums the four elements, 0,772 + 1,17 + 1,17 + 0,941 = 4,053, with Δt = 18
                   ' − (−28) = 46.
                   Assert.Equal(4.053, Cell(f.Otoplen, "A6"))
                   f.ChStena.Checked = False
                   f.ChPolPrzd.Checked = True
                   f.ChPotBezCherd.Checked = True
                   ' The ceiling without an attic and the floor over a passage both use the
                   ' covering's 4,458: 100 × 46 / 4,458 = 1,032 kW.
                   Assert.Equal({0, 1.032, 1.032}, {Cell(f.Otoplen, "A1"), Cell(f.Otoplen, "A2"), Cell(f.Otoplen, "A3")})
                   Vvod(f.DopTPO, "1")
                   ' A8 adds the additional load to the elements: 1,032 + 1,032 + 0,941 + 1 =
                   ' 4,005.
                   Assert.Equal(4.005, Cell(f.Otoplen, "A8"))
                   ' 0,86 × 4,005 kW / (80 − 60) °C.
                   Assert.Equal(0.172, Cell(f.Otoplen, "B3"))
                   f.ChPritZhilp.Checked = True
                   Assert.Equal(3.357, Cell(f.Otoplen, "A5"))
                   ' The wall box is ticked again for the tests that follow.
                   f.ChStena.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub The_pipe_is_the_smallest_of_the_assortment_within_the_friction_limit()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   ' Nothing ticked: the design total is the additional load alone, 1 m³/h of water.
                   For Each c As CheckBox In {f.ChStena, f.ChOkDv, f.ChPotCherd, f.ChPotBezCherd, f.ChPolPdvl, f.ChPolPrzd, f.ChPritZhilp, f.ChPritKrat}
                       c.Checked = False
                   Next
                   Vvod(f.DopTPO, "23,256")
                   ' 0,86 × 23,256 / 20 = 1,00001, so B3 reads exactly 1.
                   Assert.Equal(1, Cell(f.Otoplen, "B3"))
                   Vvod(f.InTxt12, "1")
                   Vvod(f.InTxt13, "2")
                   f.ComboTrub.SelectedIndex = 0
                   Assert.Equal("PP-R 50x8,3", f.TrubaName.Text)
                   Assert.InRange(Cell(f.Otoplen, "C3"), 37, 39)
                   f.ComboTrub.SelectedIndex = 1
                   Assert.Equal("Ду32 42,3x3,2", f.TrubaName.Text)
                   ' The 0,274 m/s below is 1 m³/h through the 35,9 mm bore (42,3 − 2 × 3,2).
                   Assert.InRange(Cell(f.Otoplen, "C3"), 34, 36)
                   ' ΣKMS 2 at 0,274 m/s.
                   Assert.InRange(Cell(f.Otoplen, "C4"), 74.5, 76)
                   Assert.Equal(Cell(f.Otoplen, "C3") + Cell(f.Otoplen, "C4"), Cell(f.Otoplen, "C5"), 3)
                   Vvod(f.InTxt1, "200")
                   ' Raising InTxt1 to 200 lets a smaller steel pipe pass.
                   Assert.Equal("Ду25 33,5x3,2", f.TrubaName.Text)
                   ' InTxt1, the assortment and the ticks are put back for the other tests.
                   Vvod(f.InTxt1, "100")
                   f.ComboTrub.SelectedIndex = 0
                   f.ChStena.Checked = True
                   f.ChOkDv.Checked = True
                   f.ChPotCherd.Checked = True
                   f.ChPolPdvl.Checked = True
                   f.ChPritZhilp.Checked = True
               End Sub)
    End Sub

End Class
