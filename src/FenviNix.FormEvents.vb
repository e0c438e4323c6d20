' Sets up and runs the main window: when first shown it reads the reference tables from XML files
' under mepath, filters the material views by the first Naznachenie row, applies default
' selections, then hides every panel, shows only the licence panel and runs the first calculations
' before setting Start. Dragging the Mowe control with the left button moves the whole form, and
' showing any section panel also reveals Obshie.
Partial Public Class FenviNix
    Inherits System.Windows.Forms.Form

#Region "Temp_Variables"

#End Region

#Region "Form_Functions"
    Private Sub Mowe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Mowe.MouseMove
        Dim dy As Short
        Dim dx As Short
        ' While the left button is held, the offset from the stored grab point is added to the
        ' form's position; pressing at 10,5 and moving to 14,8 shifts the form 4 right and 3 down.
        ' Mowe moves with the form, so the grab point stays valid throughout the drag.
        dx = e.X - t_x
        dy = e.Y - t_y
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Left += dx
            Top += dy
        Else
            ' With no button held, the pointer position is stored as the grab point for the next
            ' drag.
            t_x = e.X
            t_y = e.Y
        End If
    End Sub

    Private Sub FenviNix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub FenviNix_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Refresh()
    End Sub

    Private Sub FenviNix_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Klimatic.Clear()

        ' ReadXml throws if a file is missing, which stops the rest of this handler.
        Dregions.ReadXml(mepath & "\XML\reg.xml")
        DKlimat.ReadXml(mepath & "\XML\kli.xml")
        DMaterials.ReadXml(mepath & "\XML\mat.xml")
        DNaznachenie.ReadXml(mepath & "\XML\naz.xml")
        DVoda.ReadXml(mepath & "\XML\vod.xml")
        ' Each material combo lists the group that the Naznachenie row names for its layer.
        ViewKK1.RowFilter = "Nazn = " & DNaznachenie.Rows(0)("K1")
        ViewKK2.RowFilter = "Nazn = " & DNaznachenie.Rows(0)("K2")
        ViewKK3.RowFilter = "Nazn = " & DNaznachenie.Rows(0)("K3")
        ViewKK4.RowFilter = "Nazn = " & DNaznachenie.Rows(0)("K4")
        ' Mono leaves this list unselected after the data is read; its first row is the one bound.
        ComboVodZdan.SelectedIndex = 0
        ChStena.Checked = True
        ChOkDv.Checked = True
        ChPolPdvl.Checked = True
        ChPotCherd.Checked = True
        ' These fixed indexes depend on the order and length of the loaded lists; an index past
        ' the end throws.
        Oblast.SelectedIndex = 37
        Punkt.SelectedIndex = 2
        TipPomesh.SelectedIndex = 0

        ComboNOs.SelectedIndex = 1
        ComboTIs.SelectedIndex = 18
        ComboNKs.SelectedIndex = 74
        ComboVOs.SelectedIndex = 1
        ComboKodnovr.SelectedIndex = 0


        ' hideall also hides Licenze, so Licenze must be shown again afterwards.
        basestart()
        hideall()
        setogr(regstatus2)
        Licenze.Visible = True

        Calculon("plonar")
        Calculon("ravoda")
        Me.Refresh()
        Upgrade()

        ' Start is set only after all defaults and calculations are in place.
        Start = True
    End Sub
    Private Sub hideall()
        Gazosnabjenie.Visible = False
        Vodoprovod.Visible = False
        Teploizol.Visible = False
        Otoplen.Visible = False
        Parame.Visible = False
        Obshie.Visible = False
        Spravka.Visible = False
        Novosti.Visible = False
        Licenze.Visible = False
    End Sub
    Private Sub basestart()
        W_Button1.Text = "Новости"
        W_Button2.Text = Label2.Text
        W_Button3.Text = Label25.Text
        W_Button4.Text = Label53.Text
        W_Button5.Text = Label74.Text
        W_Button6.Text = Label71.Text
        W_Button7.Text = "Справка"
        W_SmallBut1.Text = "Выход"
        ComboTI.SelectedIndex = 0
        ComboTrub.SelectedIndex = 0
        ComboTrubVoda.SelectedIndex = 0
        ComboKMSVoda.SelectedIndex = 0
    End Sub
    Private Sub VisiblChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles Parame.VisibleChanged, Otoplen.VisibleChanged, Teploizol.VisibleChanged, Vodoprovod.VisibleChanged, Gazosnabjenie.VisibleChanged
        ' Hiding a panel never hides Obshie; only hideall does.
        If sender.visible = True And Obshie.Visible = False Then Obshie.Visible = True
    End Sub

#End Region


End Class
