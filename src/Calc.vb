''' <summary>
''' The calculator's sheets. get_Excel reads the number in a cell of a sheet (the control whose Tag
''' holds "&lt;cell&gt;" among the sheet's own controls); Calculon(key) recomputes what the key names
''' and writes the results into the sheet's result cells, on the main form's default instance.
''' A result written into a cell whose Tag names a key recomputes that key in turn.
''' </summary>
Public Module Calc

    ' Surface heat transfer coefficients, W/(m²·°C): inner and outer.
    Const AlfaV As Double = 8.7
    Const AlfaN As Double = 23
    ' Low-pressure gas: inlet and inner pipes lose at most 60 daPa.
    Const GasPoteriMax As Double = 600
    ' Natural gas: density kg/m³ and kinematic viscosity m²/s; steel roughness for gas, mm.
    Const GasPlotn As Double = 0.73
    Const GasVyazk As Double = 0.0000143
    Const GasShorokh As Double = 0.1

    ' Pipe assortments in the order of ComboTrub and ComboTrubVoda: names, inner diameters mm,
    ' roughness mm.
    Private ReadOnly TrubyImena()() As String = {
        New String() {"PP-R 20x3,4", "PP-R 25x4,2", "PP-R 32x5,4", "PP-R 40x6,7", "PP-R 50x8,3", "PP-R 63x10,5", "PP-R 75x12,5", "PP-R 90x15", "PP-R 110x18,3"},
        New String() {"Ду10 17x2,2", "Ду15 21,3x2,8", "Ду20 26,8x2,8", "Ду25 33,5x3,2", "Ду32 42,3x3,2", "Ду40 48x3,5", "Ду50 60x3,5", "Ду65 75,5x4", "Ду80 88,5x4", "Ду100 114x4,5"},
        New String() {"57x3", "76x3", "89x3,5", "108x4", "133x4", "159x4,5", "219x6", "273x7", "325x8", "377x9", "426x9"}}
    Private ReadOnly TrubyDiam()() As Double = {
        New Double() {13.2, 16.6, 21.2, 26.6, 33.4, 42, 50, 60, 73.4},
        New Double() {12.6, 15.7, 21.2, 27.1, 35.9, 41, 53, 67.5, 80.5, 105},
        New Double() {51, 70, 82, 100, 125, 150, 207, 259, 309, 359, 408}}
    Private ReadOnly TrubyShorokh() As Double = {0.007, 0.2, 0.1}
    ' Local-loss shares in the order of ComboKMSVoda.
    Private ReadOnly KMSVoda() As Double = {0.3, 0.2, 0.15, 0}

    Private Function Yacheika(ByVal cell As String, ByVal list As Control.ControlCollection) As TextBox
        For Each c As Control In list
            If (c.Tag & "").Contains("<" & cell & ">") Then
                If TypeOf c Is TextBox Then Return c
                Return c.Controls("Znachenie")
            End If
        Next
        Throw New ArgumentException("Нет ячейки " & cell)
    End Function

    Public Function get_Excel(ByVal cell As String, ByVal list As Control.ControlCollection) As Decimal
        Dim t As String = Yacheika(cell, list).Text.Trim
        If t = "" Then Return 0
        Return CDec(t)
    End Function

    Private Function G(ByVal cell As String, ByVal list As Control.ControlCollection) As Double
        Return CDbl(get_Excel(cell, list))
    End Function

    ''' <summary>Writes a result; an input cell that names a key recomputes it at once.</summary>
    Private Sub P(ByVal cell As String, ByVal list As Control.ControlCollection, ByVal value As Double)
        Dim box As TextBox = Yacheika(cell, list)
        box.Text = Math.Round(value, 3).ToString("0.###")
        If TypeOf box.Parent Is InTxt Then CType(box.Parent, InTxt).Calc()
    End Sub

    Public Sub Calculon(ByVal key As String)
        Dim f As FenviNix = My.Forms.FenviNix
        Dim ob As Control.ControlCollection = f.Obshie.Controls
        Dim pa As Control.ControlCollection = f.Parame.Controls
        Dim ot As Control.ControlCollection = f.Otoplen.Controls
        Dim ti As Control.ControlCollection = f.Teploizol.Controls
        Dim gs As Control.ControlCollection = f.Gazosnabjenie.Controls
        Select Case key
            Case "plonar"
                P("A3", ob, Math.Max(0, G("A7", ob) * G("A5", ob) - G("A8", ob)))
                Calculon("obiom")
            Case "obiom"
                P("A6", ob, G("A4", ob) * G("A5", ob))
            Case "pritok"
                Dim l As Double = 0
                If f.ChPritZhilp.Checked Then l = 3 * G("A2", ob)
                If f.ChPritKrat.Checked Then l = G("A6", ob) * G("A9", ob)
                P("A10", ob, l)
                Calculon("tpsten")
            Case "gsop"
                Gsop(f)
            Case "tpsten"
                Dim pl As Double = G("A4", ob)
                P("A1", ot, If(f.ChStena.Checked, G("A3", ob) * G("C1", pa) / 1000, 0))
                P("A2", ot, If(f.ChPotCherd.Checked, pl * G("C3", pa), If(f.ChPotBezCherd.Checked, pl * G("C2", pa), 0)) / 1000)
                P("A3", ot, If(f.ChPolPdvl.Checked, pl * G("C3", pa), If(f.ChPolPrzd.Checked, pl * G("C2", pa), 0)) / 1000)
                P("A4", ot, If(f.ChOkDv.Checked, G("A8", ob) * G("C4", pa) / 1000, 0))
                P("A5", ot, G("A10", ob) * G("D1", pa) / 1000)
                P("A6", ot, G("A1", ot) + G("A2", ot) + G("A3", ot) + G("A4", ot) + G("A5", ot))
            Case "ov_itog"
                P("A8", ot, G("A6", ot) + G("A7", ot))
            Case "rash_tep"
                P("B3", ot, 0.86 * G("A8", ot) / (G("B1", ot) - G("B2", ot)))
                Calculon("ratggas")
            Case "podbordot"
                Dim t As Double = (G("B1", ot) + G("B2", ot)) / 2
                Dim q As Double = G("B3", ot)
                Dim n As Integer = f.ComboTrub.SelectedIndex
                Dim i As Integer = 0
                Do While i < TrubyDiam(n).Length - 1 AndAlso Trenie(q, TrubyDiam(n)(i), TrubyShorokh(n), VodaVyazk(t)) > G("C6", ot)
                    i += 1
                Loop
                f.TrubaName.Text = TrubyImena(n)(i)
                Dim v As Double = Skorost(q, TrubyDiam(n)(i))
                P("C3", ot, Trenie(q, TrubyDiam(n)(i), TrubyShorokh(n), VodaVyazk(t)) * G("C1", ot))
                P("C4", ot, G("C2", ot) * 1000 * v * v / 2)
                P("C5", ot, G("C3", ot) + G("C4", ot))
            Case "rteploizol"
                Dim r As Double = Soprotivlenie(ti, G("C2", ti))
                P("D1", ti, r)
                P("D2", ti, (G("A1", ob) - G("A1", ti)) / r)
            Case "pteploizol"
                Dim rreq As Double
                Select Case f.ComboTI.SelectedIndex
                    Case 1
                        rreq = G(If(f.ChPolPrzd.Checked, "B2", "B3"), pa)
                    Case 2
                        rreq = G(If(f.ChPotBezCherd.Checked, "B2", "B3"), pa)
                    Case Else
                        rreq = G("B1", pa)
                End Select
                P("A2", ti, rreq)
                ' The insulation thickness, in whole millimetres, that brings the assembly to Rreq.
                Dim mm As Double = Math.Ceiling((rreq - Soprotivlenie(ti, 0)) * G("B2", ti) * 1000 - 0.000001)
                P("C2", ti, Math.Min(1000, Math.Max(5, mm)))
            Case "ravoda"
                Ravoda(f)
            Case "rboiler"
                Dim tn As Control.ControlCollection = f.TabNagr.Controls
                Dim dt As Double = G("A6", f.Vodoprovod.Controls) - G("A5", f.Vodoprovod.Controls)
                ' The tank covers what the heater's power falls short of in the hour of maximum use.
                P("A4", tn, If(f.RadioBoiler.Checked, Math.Max(0, G("A1", tn) - G("A3", tn)) / (1.16 * dt), 0))
            Case "podbordvoda"
                Podbordvoda(f)
            Case "ratggas"
                P("A1", gs, If(f.CheckOtopl.Checked, G("A8", ot), 0))
                P("A2", gs, If(f.CheckGVS.Checked, G("A1", f.TabNagr.Controls), 0))
                P("A4", gs, G("A1", gs) + G("A2", gs) + G("A3", gs))
                Calculon("rakotl")
            Case "rakotl"
                Dim b4 As Double = G("B1", gs) * G("B2", gs) * If(f.ComboKodnovr.SelectedIndex = 1, 0.85, 1)
                P("B4", gs, b4)
                P("B5", gs, If(b4 > 0, G("A4", gs) / b4 * 100, 0))
            Case "ragas"
                Dim q As Double = If(f.RadioISXnagr.Checked, G("A4", gs), G("B4", gs))
                ' 1 kW = 860 kcal/h.
                P("C2", gs, q * 860 / (G("C1", gs) * G("B3", gs) / 100))
            Case "podbordgas"
                Dim q As Double = G("C2", gs)
                Dim i As Integer = 0
                Do While i < TrubyDiam(1).Length - 1 AndAlso GasPoteri(q, TrubyDiam(1)(i), G("D1", gs), G("D2", gs)) > GasPoteriMax
                    i += 1
                Loop
                Dim d As Double = TrubyDiam(1)(i)
                Dim v As Double = Skorost(q, d)
                f.TrubaGasName.Text = TrubyImena(1)(i)
                P("E1", gs, Trenie(q, d, GasShorokh, GasVyazk, GasPlotn) * G("D1", gs))
                P("E2", gs, G("D2", gs) * GasPlotn * v * v / 2)
                P("E3", gs, G("E1", gs) + G("E2", gs))
        End Select
    End Sub

    ''' <summary>The chosen punkt's climate, the degree-days and the required resistances.</summary>
    Private Sub Gsop(ByVal f As FenviNix)
        Dim pa As Control.ControlCollection = f.Parame.Controls
        Dim r As DataRowView = f.BindingContext(f.DKlimat).Current
        Dim tv As Double = G("A1", f.Obshie.Controls)
        Dim tn As Double = r("tn")
        P("A1", pa, r("pr"))
        P("A2", pa, tn)
        P("A3", pa, r("sr"))
        P("A1", f.Teploizol.Controls, tn)
        Dim dd As Double = (tv - G("A3", pa)) * G("A1", pa)
        P("A4", pa, dd)
        ' SNiP 23-02-2003 table 4: R = a·Dd + b, by building type, for the wall, the covering or
        ' floor over a passage, the attic floor or floor over a basement, and windows.
        Dim a(,) As Double, b(,) As Double
        a = {{0.00035, 0.0005, 0.00045, 0.000075}, {0.0003, 0.0004, 0.00035, 0.00005}, {0.0002, 0.00025, 0.0002, 0.000025}}
        b = {{1.4, 2.2, 1.9, 0.15}, {1.2, 1.6, 1.3, 0.2}, {1.0, 1.5, 1.0, 0.2}}
        Dim tip As Integer = Math.Max(0, f.TipPomesh.SelectedIndex)
        For k As Integer = 3 To 0 Step -1
            Dim rr As Double = a(tip, k) * dd + b(tip, k)
            ' Windows of residential buildings: the slope falls above 6000 and 8000 degree-days.
            If tip = 0 And k = 3 And dd > 8000 Then
                rr = 0.000025 * dd + 0.5
            ElseIf tip = 0 And k = 3 And dd > 6000 Then
                rr = 0.00005 * dd + 0.3
            End If
            P("B" & (k + 1), pa, rr)
        Next
        ' Supply air: W per m³/h of outdoor air heated to the inside temperature.
        P("D1", pa, 0.28 * 1.005 * 353 / (273 + tn) * (tv - tn))
        ' The wall's heat flow last: its cell recomputes the heating sheet, which then reads the
        ' new flows of the other elements.
        For k As Integer = 4 To 1 Step -1
            P("C" & k, pa, (tv - tn) / G("B" & k, pa))
        Next
        ' The heating sheet follows the ticked elements even where the heat flows stay as they were.
        Calculon("tpsten")
        Calculon("pteploizol")
    End Sub

    ''' <summary>Resistance of the four-layer assembly with the given insulation thickness, mm.</summary>
    Private Function Soprotivlenie(ByVal ti As Control.ControlCollection, ByVal tolTI As Double) As Double
        Return 1 / AlfaV + 1 / AlfaN + G("C1", ti) / 1000 / G("B1", ti) + tolTI / 1000 / G("B2", ti) +
            G("C3", ti) / 1000 / G("B3", ti) + G("C4", ti) / 1000 / G("B4", ti)
    End Function

    ''' <summary>SNiP 2.04.01-85* appendix 4: α of N·P (an approximation of its table).</summary>
    Private Function Alfa(ByVal np As Double) As Double
        If np <= 0.015 Then Return 0.2
        Return 0.2 + 0.777 * (np - 0.015) ^ 0.686
    End Function

    ''' <summary>Flows and hot-water loads by SNiP 2.04.01-85*, for the chosen consumer type.</summary>
    Private Sub Ravoda(ByVal f As FenviNix)
        Dim vo As Control.ControlCollection = f.Vodoprovod.Controls
        Dim tr As Control.ControlCollection = f.TabRash.Controls
        Dim tn As Control.ControlCollection = f.TabNagr.Controls
        Dim r As DataRowView = f.BindingContext(f.DVoda).Current
        Dim u As Double = G("A1", vo)
        Dim n As Double = G("A2", vo)
        Dim nh As Double = G("A3", vo)
        Dim hours As Double = G("A4", vo)
        ' Norms: daily mean, hourly maximum, fixture l/s and l/h; total, cold (= total less hot)
        ' and hot. A cold fixture gives what a hot one does where the norms name a hot flow.
        Dim qu() As Double = {r("NRVSSO"), r("NRVSSO") - r("NRVSSG"), r("NRVSSG")}
        Dim qhr() As Double = {r("NRVCNO"), r("NRVCNO") - r("NRVCNG"), r("NRVCNG")}
        Dim q0() As Double = {r("RVLSO"), If(r("RVLSG") > 0, r("RVLSG"), r("RVLSO")), r("RVLSG")}
        Dim q0hr() As Double = {r("RVLCO"), If(r("RVLCG") > 0, r("RVLCG"), r("RVLCO")), r("RVLCG")}
        Dim nn() As Double = {n, n, nh}
        For k As Integer = 0 To 2
            Dim s As Double = 0, ch As Double = 0
            If q0(k) > 0 And nn(k) > 0 And q0hr(k) > 0 Then
                Dim pr As Double = qhr(k) * u / (q0(k) * nn(k) * 3600)
                s = 5 * q0(k) * Alfa(nn(k) * pr)
                ch = 0.005 * q0hr(k) * Alfa(nn(k) * 3600 * pr * q0(k) / q0hr(k))
            End If
            P("B" & (k + 1), tr, s)
            P("C" & (k + 1), tr, qu(k) * u / 1000 / hours)
            P("D" & (k + 1), tr, ch)
            P("E" & (k + 1), tr, qu(k) * u / 1000)
        Next
        Dim dt As Double = G("A6", vo) - G("A5", vo)
        Dim qht As Double = G("A5", tn)
        ' 1.16 kW·h heats 1 m³ of water by 1 °C; an instantaneous heater meets the second flow.
        Dim qmax As Double = If(f.RadioProtok.Checked, 3.6 * G("B3", tr), G("D3", tr))
        P("A1", tn, 1.16 * qmax * dt + qht)
        P("A2", tn, 1.16 * G("C3", tr) * dt + qht)
        Calculon("rboiler")
        Calculon("podbordvoda")
        Calculon("ratggas")
    End Sub

    ''' <summary>The smallest pipe within the velocity limit for the chosen flow, and its head loss.</summary>
    Private Sub Podbordvoda(ByVal f As FenviNix)
        Dim tr As Control.ControlCollection = f.TabRash.Controls
        Dim tt As Control.ControlCollection = f.TabTrub.Controls
        Dim vo As Control.ControlCollection = f.Vodoprovod.Controls
        Dim cell As String = If(f.RadioHol.Checked, "B2", If(f.RadioGor.Checked, "B3", "B1"))
        Dim q As Double = G(cell, tr) * 3.6
        Dim nu As Double = VodaVyazk(If(f.RadioGor.Checked, G("A6", vo), G("A5", vo)))
        Dim n As Integer = f.ComboTrubVoda.SelectedIndex
        Dim i As Integer = 0
        Do While i < TrubyDiam(n).Length - 1 AndAlso Skorost(q, TrubyDiam(n)(i)) > G("A1", tt)
            i += 1
        Loop
        f.TrubaVodaName.Text = TrubyImena(n)(i)
        ' Head loss H = i·l·(1 + Kl), metres of water.
        Dim kl As Double = KMSVoda(Math.Max(0, f.ComboKMSVoda.SelectedIndex))
        P("A3", tt, Trenie(q, TrubyDiam(n)(i), TrubyShorokh(n), nu) / 9810 * G("A2", tt) * (1 + kl))
    End Sub

    ''' <summary>Kinematic viscosity of water, m²/s, at t °C (Poiseuille).</summary>
    Private Function VodaVyazk(ByVal t As Double) As Double
        Return 0.00000178 / (1 + 0.0337 * t + 0.000221 * t * t)
    End Function

    ''' <summary>Mean velocity, m/s, of q m³/h in a pipe of inner diameter d mm.</summary>
    Private Function Skorost(ByVal q As Double, ByVal d As Double) As Double
        Return q / 3600 / (Math.PI * (d / 1000) ^ 2 / 4)
    End Function

    ''' <summary>
    ''' Friction loss, Pa per metre (Darcy–Weisbach, λ by Altshul), of q m³/h in a pipe of inner
    ''' diameter d mm and roughness k mm, for a fluid of viscosity nu m²/s and density ro kg/m³.
    ''' </summary>
    Private Function Trenie(ByVal q As Double, ByVal d As Double, ByVal k As Double, ByVal nu As Double, Optional ByVal ro As Double = 1000) As Double
        Dim v As Double = Skorost(q, d)
        If v = 0 Then Return 0
        Dim re As Double = v * d / 1000 / nu
        Dim lambda As Double = If(re < 2300, 64 / re, 0.11 * (k / d + 68 / re) ^ 0.25)
        Return lambda / (d / 1000) * ro * v * v / 2
    End Function

    Private Function GasPoteri(ByVal q As Double, ByVal d As Double, ByVal l As Double, ByVal kms As Double) As Double
        Dim v As Double = Skorost(q, d)
        Return Trenie(q, d, GasShorokh, GasVyazk, GasPlotn) * l + kms * GasPlotn * v * v / 2
    End Function

End Module
