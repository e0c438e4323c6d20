<Collection("App")>
Public Class StartTests
    Private ReadOnly app As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    <Fact>
    Public Sub Starts_on_the_licence_panel_with_the_data_and_default_selections()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   Assert.True(f.Licenze.Visible)
                   Assert.False(f.Obshie.Visible Or f.Parame.Visible Or f.Otoplen.Visible Or f.Spravka.Visible)
                   Assert.Equal("Московская область", f.Oblast.Text)
                   Assert.Equal("Москва", f.Punkt.Text)
                   Assert.Equal("Москва", f.Text_PUNKT.Text)
                   Assert.Equal("Плиты минераловатные на синтетическом связующем, 125 кг/м³", f.ComboTIs.Text)
                   Assert.Equal("Кладка из глиняного обыкновенного кирпича на цементно-песчаном растворе", f.ComboNKs.Text)
                   Assert.Equal(0.81, AppFixture.Cell(f.Teploizol, "B3"))
                   Assert.Equal("Параметры", f.W_Button2.Text)
                   Assert.Equal("стен", f.ComboTI.Text)
                   ' The first results reach every sheet.
                   Assert.Equal(-28, AppFixture.Cell(f.Parame, "A2"))
                   Assert.True(AppFixture.Cell(f.Otoplen, "B3") > 0)
                   Assert.True(AppFixture.Cell(f.Teploizol, "D1") > 0)
                   Assert.True(AppFixture.Cell(f.Gazosnabjenie, "C2") > 0)
                   Assert.NotEqual("", f.TrubaVodaName.Text)
               End Sub)
    End Sub

End Class
