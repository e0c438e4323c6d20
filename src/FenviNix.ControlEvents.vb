Partial Public Class FenviNix
    Inherits System.Windows.Forms.Form

#Region "Где я?"

    ''' <summary>
    ''' Showing the help panel hides every other panel, including the news and licence panels, so
    ''' only one of them is visible at a time; hiding it does nothing here. STARTFILE then gets the
    ''' help page's path under mewebpath, the text to show while loading and the text to show on
    ''' failure.
    ''' </summary>
    Private Sub Spravka_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spravka.VisibleChanged
        If (sender.visible = True) Then
            Gazosnabjenie.Visible = False
            Vodoprovod.Visible = False
            Teploizol.Visible = False
            Otoplen.Visible = False
            Parame.Visible = False
            Obshie.Visible = False
            Novosti.Visible = False
            Licenze.Visible = False
            Spravka.STARTFILE(mewebpath & "/MHT/s.mht", "Данные загружаются ...", "Данные не загружены!" & vbCrLf & "Возможно нет подключения" & vbCrLf & "к Интернету, или файл не найден." & vbCrLf)
        End If
    End Sub
    ''' <summary>
    ''' Works like the help panel, but the news page comes from a fixed address instead of a path
    ''' under mewebpath.
    ''' </summary>
    Private Sub Novosti_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Novosti.VisibleChanged
        If (sender.visible = True) Then
            Gazosnabjenie.Visible = False
            Vodoprovod.Visible = False
            Teploizol.Visible = False
            Otoplen.Visible = False
            Parame.Visible = False
            Obshie.Visible = False
            Spravka.Visible = False
            Licenze.Visible = False
            Novosti.STARTFILE("http://files.example/smecalc/n.mht", "Данные загружаются ...", "Данные не загружены!" & vbCrLf & "Возможно нет подключения" & vbCrLf & "к Интернету, или файл не найден." & vbCrLf)
        End If

    End Sub
    ''' <summary>
    ''' The licence panel only hides the others and loads no page, which is why FenviNix_Shown can
    ''' show it straight after hideall.
    ''' </summary>
    Private Sub Licenze_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Licenze.VisibleChanged
        If (sender.visible = True) Then
            Gazosnabjenie.Visible = False
            Vodoprovod.Visible = False
            Teploizol.Visible = False
            Otoplen.Visible = False
            Parame.Visible = False
            Obshie.Visible = False
            Spravka.Visible = False
            Novosti.Visible = False

        End If
    End Sub
#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Every recomputing handler here checks Start, which FenviNix_Shown sets only after its
    ''' defaults and first results are in place, so the many changes made during setup recompute
    ''' nothing. The insulation type decides which required resistance pteploizol takes.
    ''' </summary>
    Private Sub ComboTI_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboTI.SelectedValueChanged
        If Start = True Then Calculon("pteploizol")
    End Sub

    Private Sub ChStena_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChStena.CheckedChanged
        If Start = True Then Calculon("gsop")
    End Sub
    Private Sub ChOkDv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChOkDv.CheckedChanged
        If Start = True Then Calculon("gsop")
    End Sub
    ''' <summary>
    ''' ChPotCherd and ChPotBezCherd exclude each other. Ticking one clears the other, whose handler
    ''' runs first and already recomputes gsop with both boxes final, so a switch recomputes twice.
    ''' Both may be clear, which makes the covering's heat flow zero in tpsten.
    ''' </summary>
    Private Sub ChPotCherd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPotCherd.CheckedChanged
        If sender.checked And ChPotBezCherd.Checked Then ChPotBezCherd.Checked = False
        If Start = True Then Calculon("gsop")
    End Sub
    Private Sub ChPotBezCherd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPotBezCherd.CheckedChanged
        If sender.checked And ChPotCherd.Checked Then ChPotCherd.Checked = False
        If Start = True Then Calculon("gsop")
    End Sub
    ''' <summary>
    ''' The floor pair excludes in the same way. When ComboTI is on its second item, ChPolPrzd also
    ''' makes pteploizol take B2 instead of B3 as the required resistance.
    ''' </summary>
    Private Sub ChPolPdvl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPolPdvl.CheckedChanged
        If sender.checked And ChPolPrzd.Checked Then ChPolPrzd.Checked = False
        If Start = True Then Calculon("gsop")
    End Sub

    Private Sub ChPolPrzd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPolPrzd.CheckedChanged
        If sender.checked And ChPolPdvl.Checked Then ChPolPdvl.Checked = False
        If Start = True Then Calculon("gsop")
    End Sub
    ''' <summary>
    ''' pritok sizes the supply air either by living area (3 times A2) or by air changes (A6 times
    ''' A9). The exclusion keeps only one of these ticked.
    ''' </summary>
    Private Sub ChPritZhilp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPritZhilp.CheckedChanged
        If sender.checked And ChPritKrat.Checked Then ChPritKrat.Checked = False
        If Start = True Then Calculon("pritok")
    End Sub
    Private Sub ChPritKrat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChPritKrat.CheckedChanged
        If sender.checked And ChPritZhilp.Checked Then ChPritZhilp.Checked = False
        If Start = True Then Calculon("pritok")
    End Sub


    ''' <summary>
    ''' Tag "1" pins the type to its first item and computes nothing. Setting SelectedIndex raises
    ''' this handler again only if the index changed, and that call meets the same Tag and stops.
    ''' setogr sets Tag "2", so every type is accepted.
    ''' </summary>
    Private Sub TipPomesh_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TipPomesh.SelectedIndexChanged
        Select Case TipPomesh.Tag
            Case "0"
            Case "1"
                TipPomesh.SelectedIndex = 0 : Exit Sub
            Case "2"
            Case Else
        End Select

        ' Item 0 enables supply by living area and ticks it. Items 1 and 2 tick supply by air
        ' changes and disable the living-area input. A tick raises that box's own handler, which
        ' recomputes pritok before gsop runs below. Index -1 matches no case, and Gsop then treats
        ' it as item 0.
        Select Case TipPomesh.SelectedIndex
            Case 0
                ZhilPlosh.Enabled = True
                ChPritZhilp.Enabled = True
                ChPritZhilp.Checked = True
            Case 1
                ChPritKrat.Checked = True
                ZhilPlosh.Enabled = False
                ChPritZhilp.Enabled = False
            Case 2
                ChPritKrat.Checked = True
                ZhilPlosh.Enabled = False
                ChPritZhilp.Enabled = False
        End Select

        If Start = True Then Calculon("gsop")
    End Sub

    Private Sub Oblast_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Oblast.SelectedIndexChanged
        ' Punkt and Text_PUNKT list the punkts of the chosen region (relation Relation1), from the
        ' first, which every region has.
        BindingContext(DKlimat).Position = 0
        ' Val reads the leading number of the selected value, e.g. 38 gives the filter "Region =
        ' 38". A value with no leading digits gives 0.
        DKlimat.DefaultView.RowFilter = "Region = " & Val(Oblast.SelectedValue)
    End Sub
    ''' <summary>
    ''' The selected index picks the pipe assortment row in Calc's tables, so podbordot needs an
    ''' item selected. basestart selects the first item before Start is set.
    ''' </summary>
    Private Sub ComboTrub_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboTrub.SelectedIndexChanged
        If Start = True Then Calculon("podbordot")
    End Sub
    Private Sub PodborTeploizol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPodbTI.Click
        If Start = True Then Calculon("pteploizol")
    End Sub
    ''' <summary>
    ''' Gsop reads the climate from the current DKlimat row, so a new punkt recomputes degree-days
    ''' and required resistances, and through them the heating and insulation sheets.
    ''' </summary>
    Private Sub Text_PUNKT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_PUNKT.TextChanged
        If Start = True Then Calculon("gsop")
    End Sub
    Private Sub Text_KT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KTVOs.TextChanged, KTTIs.TextChanged, KTNKs.TextChanged, KTNOs.TextChanged
        If Start = True Then Calculon("pteploizol")
    End Sub
    ''' <summary>
    ''' As with TipPomesh, Tag "1" limits the choice: any item past the seventh falls back to the
    ''' fourth, and the handler stops without recomputing. With setogr's Tag "2", every item
    ''' recomputes ravoda, whose norms come from the current DVoda row.
    ''' </summary>
    Private Sub ComboVodZdan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboVodZdan.SelectedIndexChanged
        Select Case ComboVodZdan.Tag
            Case "0"
            Case "1"
                If ComboVodZdan.SelectedIndex > 6 Then ComboVodZdan.SelectedIndex = 3
                Exit Sub
            Case "2"
            Case Else
        End Select

        If Start = True Then Calculon("ravoda")
    End Sub

    ''' <summary>
    ''' A switch raises CheckedChanged on both the button cleared and the one set. Testing
    ''' sender.Checked runs ravoda once per switch. The heater kind changes the peak flow ravoda
    ''' uses and the tank that rboiler computes.
    ''' </summary>
    Private Sub RadioBoilerProtok_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBoiler.CheckedChanged, RadioProtok.CheckedChanged
        If Start And sender.Checked Then Calculon("ravoda")
    End Sub
    Private Sub ComboTrubVoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboTrubVoda.SelectedIndexChanged
        If Start = True Then Calculon("podbordvoda")
    End Sub
    Private Sub ComboKMSVoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKMSVoda.SelectedIndexChanged
        If Start = True Then Calculon("podbordvoda")
    End Sub
    ''' <summary>
    ''' Cold, hot or total flow chooses the cell B2, B3 or B1 that podbordvoda sizes the pipe for.
    ''' </summary>
    Private Sub RadioObsh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioHol.CheckedChanged, RadioGor.CheckedChanged, RadioObsh.CheckedChanged
        If Start And sender.Checked Then Calculon("podbordvoda")
    End Sub

    ''' <summary>
    ''' The heating load and the hot-water load count toward the gas load only while their boxes are
    ''' ticked.
    ''' </summary>
    Private Sub Check_Nagr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGVS.CheckedChanged, CheckOtopl.CheckedChanged
        If Start = True Then Calculon("ratggas")
    End Sub

    ''' <summary>
    ''' The second item applies the 0.85 factor in rakotl. While B2 is below 2, that choice is
    ''' turned back to the first item. The reset raises this handler again, which recomputes rakotl,
    ''' and the outer call recomputes it once more. For example, B2 = 1 with item 1 chosen ends on
    ''' item 0 with factor 1.
    ''' </summary>
    Private Sub ComboKodnovr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKodnovr.SelectedIndexChanged
        If get_Excel("B2", Gazosnabjenie.Controls) < 2 And Not (ComboKodnovr.SelectedIndex = 0) Then
            ComboKodnovr.SelectedIndex = 0
        End If
        If Start = True Then Calculon("rakotl")
    End Sub

    ''' <summary>
    ''' ragas takes the gas flow from the summed loads (A4) or from the boilers' power (B4),
    ''' whichever button is set.
    ''' </summary>
    Private Sub RadioIsx_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioISXnagr.CheckedChanged, RadioISXmosh.CheckedChanged
        If Start And sender.Checked Then Calculon("ragas")
    End Sub

    Private Sub Upgrade()
        Try
            ' The downloaded text carries three delimited fields: the version between < and >, the
            ' installer address between [ and ], and its file name between { and }.
            Dim A2 As String = wc.DownloadString("https://files.example/smecalc/version.txt")
            ' IndexOf is zero-based and Mid one-based, hence the +2 start and -1 length. For
            ' "<12>", "<" is at 0 and ">" at 3, so Mid starts at 2 and takes 2 characters, giving
            ' 12. If that text isn't a whole number, CInt throws and the Catch absorbs it.
            Dim Ver2 As Integer = CInt(Mid(A2, A2.IndexOf("<") + 2, A2.IndexOf(">") - A2.IndexOf("<") - 1))
            ' Only a version higher than ver prompts. Declining either question gives the same
            ' advice to update at the next start.
            If Ver2 > ver Then
                Dim result As MsgBoxResult = MsgBox("Обнаружено обновление программы № " & Ver2 & vbCrLf & vbCrLf & " Загрузить?", MsgBoxStyle.YesNo, "Загрузка обновления")
                If result = MsgBoxResult.Yes Then
                    Dim sPath As String
                    Dim sName As String
                    sPath = (Mid(A2, A2.IndexOf("[") + 2, A2.IndexOf("]") - A2.IndexOf("[") - 1))
                    sName = (Mid(A2, A2.IndexOf("{") + 2, A2.IndexOf("}") - A2.IndexOf("{") - 1))
                    Dim SaveFileDialog As New SaveFileDialog
                    SaveFileDialog.FileName = sName
                    SaveFileDialog.Title = "Сохранить установочный файл"
                    If (SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        Clocker1.Visible = True
                        Clocker1.starting()
                        ' Refresh paints the busy indicator before DownloadFile, which blocks
                        ' until the file is saved.
                        Refresh()
                        wc.DownloadFile(Replace(sPath, "http://", "https://", 1, 1, CompareMethod.Text), SaveFileDialog.FileName)
                        Clocker1.Visible = False
                        Clocker1.stoping()
                        MsgBox("Для установки обновленной версии программы:" & vbCrLf & "Запустите загруженный файл.", MsgBoxStyle.Information, "Загрузка обновления завершена")
                    Else
                        MsgBox("Загрузка обновления отменена пользователем." & vbCrLf & "Рекомендуется загрузить и установить обновление," & vbCrLf & "при следующем запуске программы.", MsgBoxStyle.Exclamation, "Загрузка обновления")
                    End If
                Else
                    MsgBox("Загрузка обновления отменена пользователем." & vbCrLf & "Рекомендуется загрузить и установить обновление," & vbCrLf & "при следующем запуске программы.", MsgBoxStyle.Exclamation, "Загрузка обновления")
                End If
            End If
        Catch
            ' Any exception in the check, the prompts or the download ends here: the busy
            ' indicator is hidden and nothing is reported.
            Clocker1.Visible = False
            Clocker1.stoping()
        End Try
    End Sub

    ''' <summary>
    ''' Each input's Tag carries the "&lt;cell&gt;" marker by which Calc's Yacheika finds it, and a
    ''' bracketed key that names a Calculon case. All tags are set before the defolt calls below.
    ''' </summary>
    Protected Friend Sub setogr(ByVal regst As Short)
        ZhilPlosh.Tag = "<A2>{60}[pritok](0/12000)"
        ' Tag "2" lets TipPomesh and ComboVodZdan accept every item in their handlers.
        TipPomesh.Tag = "2"
        Ploshad.Tag = "<A4>[obiom]{72}(1/24000)"
        Visota.Tag = "<A5>[plonar]{3,3}(2/50)"
        Objiom.Tag = "<A6>[pritok](2/1200000)"
        DlinNarSteny.Tag = "<A7>{12}(0/500)[plonar]"
        PloshOkon.Tag = "<A8>{5}(0/5000)[plonar]"
        PloNarSteny.Tag = "<A3>{0}[gsop](0/25000)"
        TolNO.Tag = "<C1>{20}(1/500)[rteploizol]"
        TolTI.Tag = "<C2>{50}(5/1000)[rteploizol]"
        TolNK.Tag = "<C3>{330}(5/3000)[rteploizol]"
        TolVO.Tag = "<C4>{20}(1/500)[rteploizol]"
        DopTPO.Tag = "<A7>{0}(0/10000)[ov_itog]"
        KolPotrVO.Tag = "<A1>{3}(1/10000)[ravoda]"
        OChPVO.Tag = "<A2>{4}(1/10000)[ravoda]"
        OChPVOg.Tag = "<A3>{3}(1/10000)[ravoda]"
        ComboVodZdan.Tag = "2"
        TN_GVS.Tag = "<A3>{10,6}(0,1/10000)[rboiler]"
        DopTepNagr.Tag = "<A3>{0}(0/10000)[ratggas]"
        MoshKotla.Tag = "<B1>{24}(0/10000)[rakotl]"
        KolKotlov.Tag = "<B2>{1}(0/500)[rakotl]"

        ZhilPlosh.defolt()
        Ploshad.defolt()
        Visota.defolt()
        Objiom.defolt()
        DlinNarSteny.defolt()
        PloshOkon.defolt()
        PloNarSteny.defolt()
        TolNO.defolt()
        TolTI.defolt()
        TolNK.defolt()
        TolVO.defolt()
        DopTPO.defolt()
        KolPotrVO.defolt()
        OChPVO.defolt()
        OChPVOg.defolt()
        TN_GVS.defolt()
        InTxt20.defolt()
        InTxt16.defolt()
        DopTepNagr.defolt()
        MoshKotla.defolt()
        KolKotlov.defolt()
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system's default handler. Any failure is ignored, as
    ''' it is for the mail link below.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://software.example")
        Catch
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("mailto:support@software.example")
        Catch
        End Try
    End Sub

End Class
