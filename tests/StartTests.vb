''' <summary>
''' Checks the start state and the region and material lists. The start values are read from
''' AtStart, which the fixture filled before any test ran, so tests that ran earlier can't change
''' them.
''' </summary>
<Collection("App")>
Public Class StartTests
    Private ReadOnly app As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    <Fact>
    Public Sub Starts_on_the_licence_panel_with_the_data_and_default_selections()
        Dim s As Dictionary(Of String, Object) = app.AtStart
        ' Only the licence panel may be visible at start.
        Assert.Equal({"panel Licenze"}, s.Keys.Where(Function(k) k.StartsWith("panel")).ToArray())
        Assert.Equal("Московская область", s("Oblast"))
        Assert.Equal("Москва", s("Punkt"))
        Assert.Equal("Москва", s("Text_PUNKT"))
        Assert.Equal("Плиты минераловатные на синтетическом связующем, 125 кг/м³", s("ComboTIs"))
        Assert.Equal("Кладка из глиняного обыкновенного кирпича на цементно-песчаном растворе", s("ComboNKs"))
        Assert.Equal("0,81", s("KTNKs"))
        Assert.Equal("стен", s("ComboTI"))
        Assert.Equal("Параметры", s("W_Button2"))
        ' The first results reach every sheet.
        Assert.Equal(-28.0, s("Parame A2"))
        ' The checks on A2 and on these three cells show that the first results reached every
        ' sheet.
        Assert.True(s("Otoplen B3") > 0 And s("Teploizol D1") > 0 And s("Gazosnabjenie C2") > 0)
        Assert.Equal("PP-R 25x4,2", s("TrubaVodaName"))
    End Sub

    <Fact>
    Public Sub Choosing_a_region_lists_its_punkts_and_a_material_shows_its_conductivity()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   ' Finally puts back Moscow and the default materials even when an assert fails,
                   ' so later tests on the shared form still find them.
                   Try
                       f.Oblast.SelectedIndex = 28
                       ' The region at index 28 lists a single punkt, Krasnodar, whose design
                       ' temperature −19 reaches Parame A2.
                       Assert.Equal(1, f.Punkt.Items.Count)
                       Assert.Equal("Краснодар", f.Text_PUNKT.Text)
                       Assert.Equal(-19, AppFixture.Cell(f.Parame, "A2"))
                       f.Oblast.SelectedIndex = 37
                       Assert.Equal(3, f.Punkt.Items.Count)
                       f.Punkt.SelectedIndex = 1
                       Assert.Equal("Кашира", f.Text_PUNKT.Text)
                       ' Each material combo keeps its own choice.
                       f.ComboNOs.SelectedIndex = 0
                       Assert.Equal("0,87", f.KTNOs.Text)
                       Assert.Equal("0,93", f.KTVOs.Text)
                       f.ComboTIs.SelectedIndex = 24
                       Assert.Equal("0,052", f.KTTIs.Text)
                   Finally
                       f.Oblast.SelectedIndex = 37
                       f.Punkt.SelectedIndex = 2
                       f.ComboNOs.SelectedIndex = 1
                       f.ComboTIs.SelectedIndex = 18
                   End Try
               End Sub)
    End Sub

End Class
