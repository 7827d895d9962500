Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Shows or hides the 45 buttons listed here as one group. Visibility is copied from the menu
    ''' item's Checked state rather than flipped, so the buttons follow the check mark. If Checked
    ''' has not changed since the last click, another click leaves the buttons as they are.
    ''' </summary>
    Private Sub tsmiMetaisDeTransicao_Click(sender As System.Object, e As System.EventArgs) Handles tsmiMetaisDeTransicao.Click
        ' No button in this list is also in the nonmetal or semimetal lists, so one toggle never
        ' undoes another. A button added to two lists would end up in whatever state the most
        ' recently clicked toggle gave it. A hidden button gets no clicks, so its element's data
        ' cannot be opened from the table until its group is shown again.
        kbAl.Visible = tsmiMetaisDeTransicao.Checked
        ' The list runs in ascending order of the numbers the click handlers below pass: kbAl is
        ' 13, then kbSc to kbGa are 21 to 31 with no gap, which makes a missing or extra button
        ' easy to spot against the handlers.
        kbSc.Visible = tsmiMetaisDeTransicao.Checked
        kbTi.Visible = tsmiMetaisDeTransicao.Checked
        kbV.Visible = tsmiMetaisDeTransicao.Checked
        kbCr.Visible = tsmiMetaisDeTransicao.Checked
        kbMn.Visible = tsmiMetaisDeTransicao.Checked
        kbFe.Visible = tsmiMetaisDeTransicao.Checked
        kbCo.Visible = tsmiMetaisDeTransicao.Checked
        kbNi.Visible = tsmiMetaisDeTransicao.Checked
        kbCu.Visible = tsmiMetaisDeTransicao.Checked
        kbZn.Visible = tsmiMetaisDeTransicao.Checked
        ' kbGa (31) closes the first run; 32 and 33 belong to the semimetal list and 34 to 38 to
        ' the nonmetal list or to no list at all, so the run picks up again at kbY (39).
        kbGa.Visible = tsmiMetaisDeTransicao.Checked
        ' kbY to kbSn pass 39 to 50 without a gap, while the next two numbers, 51 and 52 (kbSb and
        ' kbTe), follow the semimetal menu instead of this one.
        kbY.Visible = tsmiMetaisDeTransicao.Checked
        kbZr.Visible = tsmiMetaisDeTransicao.Checked
        kbNb.Visible = tsmiMetaisDeTransicao.Checked
        kbMo.Visible = tsmiMetaisDeTransicao.Checked
        kbTc.Visible = tsmiMetaisDeTransicao.Checked
        kbRu.Visible = tsmiMetaisDeTransicao.Checked
        kbRh.Visible = tsmiMetaisDeTransicao.Checked
        kbPd.Visible = tsmiMetaisDeTransicao.Checked
        kbAg.Visible = tsmiMetaisDeTransicao.Checked
        kbCd.Visible = tsmiMetaisDeTransicao.Checked
        kbIn.Visible = tsmiMetaisDeTransicao.Checked
        kbSn.Visible = tsmiMetaisDeTransicao.Checked
        ' kbHf to kbBi pass 72 to 83; none of the buttons for 51 to 71 is in this list, and none
        ' for 84 to 103 is either.
        kbHf.Visible = tsmiMetaisDeTransicao.Checked
        kbTa.Visible = tsmiMetaisDeTransicao.Checked
        kbW.Visible = tsmiMetaisDeTransicao.Checked
        kbRe.Visible = tsmiMetaisDeTransicao.Checked
        kbOs.Visible = tsmiMetaisDeTransicao.Checked
        kbIr.Visible = tsmiMetaisDeTransicao.Checked
        kbPt.Visible = tsmiMetaisDeTransicao.Checked
        kbAu.Visible = tsmiMetaisDeTransicao.Checked
        kbHg.Visible = tsmiMetaisDeTransicao.Checked
        kbTl.Visible = tsmiMetaisDeTransicao.Checked
        kbPb.Visible = tsmiMetaisDeTransicao.Checked
        kbBi.Visible = tsmiMetaisDeTransicao.Checked
        ' kbRf to kbCn close the list with 104 to 112, so this list holds the highest number that
        ' any handler in this file passes.
        kbRf.Visible = tsmiMetaisDeTransicao.Checked
        kbDb.Visible = tsmiMetaisDeTransicao.Checked
        kbSg.Visible = tsmiMetaisDeTransicao.Checked
        kbBh.Visible = tsmiMetaisDeTransicao.Checked
        kbHs.Visible = tsmiMetaisDeTransicao.Checked
        kbMt.Visible = tsmiMetaisDeTransicao.Checked
        kbDs.Visible = tsmiMetaisDeTransicao.Checked
        kbRg.Visible = tsmiMetaisDeTransicao.Checked
        ' Count check: 1 + 11 + 12 + 12 + 9 = 45 assignments, matching the runs above, so a button
        ' added to or dropped from this group changes that sum.
        kbCn.Visible = tsmiMetaisDeTransicao.Checked
    End Sub

    ''' <summary>
    ''' Shows or hides these 12 buttons as one group, copying the menu item's Checked state the same
    ''' way as the other toggles. None of these buttons is in the other two lists.
    ''' </summary>
    Private Sub tsmiNaoMetais_Click(sender As System.Object, e As System.EventArgs) Handles tsmiNaoMetais.Click
        ' These buttons pass 1, 6, 7, 8, 9, 15, 16, 17, 34, 35, 53 and 85, again in ascending
        ' order, and none of those numbers falls in the transition list's runs of 13, 21 to 31, 39
        ' to 50, 72 to 83 or 104 to 112.
        kbH.Visible = tsmiNaoMetais.Checked
        kbC.Visible = tsmiNaoMetais.Checked
        kbN.Visible = tsmiNaoMetais.Checked
        kbO.Visible = tsmiNaoMetais.Checked
        kbF.Visible = tsmiNaoMetais.Checked
        kbP.Visible = tsmiNaoMetais.Checked
        kbS.Visible = tsmiNaoMetais.Checked
        kbCl.Visible = tsmiNaoMetais.Checked
        kbSe.Visible = tsmiNaoMetais.Checked
        kbBr.Visible = tsmiNaoMetais.Checked
        kbI.Visible = tsmiNaoMetais.Checked
        ' kbAt (85) is the last of this group; kbRn (86) is in no list, so unchecking this menu
        ' hides 85 and leaves 86 visible.
        kbAt.Visible = tsmiNaoMetais.Checked
    End Sub

    ''' <summary>
    ''' Shows or hides these 7 buttons as one group, copying the menu item's Checked state. None of
    ''' these buttons is in the other two lists. Any new button meant to follow this menu has to be
    ''' added here by hand, because the group is fixed in code.
    ''' </summary>
    Private Sub tsmiSemimetais_Click(sender As System.Object, e As System.EventArgs) Handles tsmiSemimetais.Click
        ' These pass 5, 14, 32, 33, 51, 52 and 84. With all three menus unchecked, 45 + 12 + 7 =
        ' 64 buttons are hidden and the other 48 of the 112 stay visible, because this file sets
        ' Visible on no other button.
        kbB.Visible = tsmiSemimetais.Checked
        kbSi.Visible = tsmiSemimetais.Checked
        kbGe.Visible = tsmiSemimetais.Checked
        kbAs.Visible = tsmiSemimetais.Checked
        kbSb.Visible = tsmiSemimetais.Checked
        kbTe.Visible = tsmiSemimetais.Checked
        kbPo.Visible = tsmiSemimetais.Checked
    End Sub

    ''' <summary>
    ''' Each element button opens its data through CallDataForm, keyed by atomic number. The number
    ''' passed must match the button, for example kbH passes 1, kbFe passes 26 and kbCn passes 112.
    ''' The handlers cover 1 to 112 with one per element, so wiring a button to another element's
    ''' handler opens that element's data instead.
    ''' </summary>
    Private Sub kbH_Click(sender As System.Object, e As System.EventArgs) Handles kbH.Click
        ' The argument is a literal, and sender and e are not read, so every click on kbH passes
        ' 1. kbH is in the nonmetal list, so while that menu is unchecked the button is hidden and
        ' this line cannot be reached from it.
        CallDataForm(1)
    End Sub

    ''' <summary>
    ''' kbHe passes 2 and is in none of the toggle lists, so the menus in this file never hide it;
    ''' the same holds for kbLi (3), kbBe (4), kbNe (10), kbNa (11), kbMg (12), kbAr (18), kbK (19)
    ''' and kbCa (20).
    ''' </summary>
    Private Sub kbHe_Click(sender As System.Object, e As System.EventArgs) Handles kbHe.Click
        CallDataForm(2)
    End Sub

    ''' <summary>
    ''' The Handles clause attaches this method when the kbLi field is assigned. Removing the clause
    ''' leaves the button with no click action, and renaming the button field without changing the
    ''' clause stops the build.
    ''' </summary>
    Private Sub kbLi_Click(sender As System.Object, e As System.EventArgs) Handles kbLi.Click
        CallDataForm(3)
    End Sub

    Private Sub kbBe_Click(sender As System.Object, e As System.EventArgs) Handles kbBe.Click
        CallDataForm(4)
    End Sub

    ''' <summary>
    ''' kbB (5) is the lowest number that follows the semimetal menu; its neighbours kbBe (4) and
    ''' kbC (6) are in no list and in the nonmetal list respectively.
    ''' </summary>
    Private Sub kbB_Click(sender As System.Object, e As System.EventArgs) Handles kbB.Click
        CallDataForm(5)
    End Sub

    Private Sub kbC_Click(sender As System.Object, e As System.EventArgs) Handles kbC.Click
        CallDataForm(6)
    End Sub

    Private Sub kbN_Click(sender As System.Object, e As System.EventArgs) Handles kbN.Click
        CallDataForm(7)
    End Sub

    Private Sub kbO_Click(sender As System.Object, e As System.EventArgs) Handles kbO.Click
        CallDataForm(8)
    End Sub

    Private Sub kbF_Click(sender As System.Object, e As System.EventArgs) Handles kbF.Click
        CallDataForm(9)
    End Sub

    Private Sub kbNe_Click(sender As System.Object, e As System.EventArgs) Handles kbNe.Click
        CallDataForm(10)
    End Sub

    Private Sub kbNa_Click(sender As System.Object, e As System.EventArgs) Handles kbNa.Click
        CallDataForm(11)
    End Sub

    Private Sub kbMg_Click(sender As System.Object, e As System.EventArgs) Handles kbMg.Click
        CallDataForm(12)
    End Sub

    ''' <summary>
    ''' kbAl (13) is the lowest number in the transition list. kbMg (12) before it is in no list and
    ''' kbSi (14) after it is in the semimetal list, so three adjacent numbers get three different
    ''' treatments from the menus.
    ''' </summary>
    Private Sub kbAl_Click(sender As System.Object, e As System.EventArgs) Handles kbAl.Click
        CallDataForm(13)
    End Sub

    Private Sub kbSi_Click(sender As System.Object, e As System.EventArgs) Handles kbSi.Click
        CallDataForm(14)
    End Sub

    Private Sub kbP_Click(sender As System.Object, e As System.EventArgs) Handles kbP.Click
        CallDataForm(15)
    End Sub

    Private Sub kbS_Click(sender As System.Object, e As System.EventArgs) Handles kbS.Click
        CallDataForm(16)
    End Sub

    Private Sub kbCl_Click(sender As System.Object, e As System.EventArgs) Handles kbCl.Click
        CallDataForm(17)
    End Sub

    Private Sub kbAr_Click(sender As System.Object, e As System.EventArgs) Handles kbAr.Click
        CallDataForm(18)
    End Sub

    Private Sub kbK_Click(sender As System.Object, e As System.EventArgs) Handles kbK.Click
        CallDataForm(19)
    End Sub

    Private Sub kbCa_Click(sender As System.Object, e As System.EventArgs) Handles kbCa.Click
        CallDataForm(20)
    End Sub

    ''' <summary>
    ''' kbSc (21) follows kbCa (20), which is in no list; from 21 to 31 every handler's button is in
    ''' the transition list.
    ''' </summary>
    Private Sub kbSc_Click(sender As System.Object, e As System.EventArgs) Handles kbSc.Click
        CallDataForm(21)
    End Sub

    Private Sub kbTi_Click(sender As System.Object, e As System.EventArgs) Handles kbTi.Click
        CallDataForm(22)
    End Sub

    Private Sub kbV_Click(sender As System.Object, e As System.EventArgs) Handles kbV.Click
        CallDataForm(23)
    End Sub

    Private Sub kbCr_Click(sender As System.Object, e As System.EventArgs) Handles kbCr.Click
        CallDataForm(24)
    End Sub

    Private Sub kbMn_Click(sender As System.Object, e As System.EventArgs) Handles kbMn.Click
        CallDataForm(25)
    End Sub

    Private Sub kbFe_Click(sender As System.Object, e As System.EventArgs) Handles kbFe.Click
        CallDataForm(26)
    End Sub

    Private Sub kbCo_Click(sender As System.Object, e As System.EventArgs) Handles kbCo.Click
        CallDataForm(27)
    End Sub

    Private Sub kbNi_Click(sender As System.Object, e As System.EventArgs) Handles kbNi.Click
        CallDataForm(28)
    End Sub

    Private Sub kbCu_Click(sender As System.Object, e As System.EventArgs) Handles kbCu.Click
        CallDataForm(29)
    End Sub

    Private Sub kbZn_Click(sender As System.Object, e As System.EventArgs) Handles kbZn.Click
        CallDataForm(30)
    End Sub

    Private Sub kbGa_Click(sender As System.Object, e As System.EventArgs) Handles kbGa.Click
        CallDataForm(31)
    End Sub

    ''' <summary>
    ''' kbGe (32) and kbAs (33) are in the semimetal list and come right after kbGa (31), the last
    ''' button of the first transition run.
    ''' </summary>
    Private Sub kbGe_Click(sender As System.Object, e As System.EventArgs) Handles kbGe.Click
        CallDataForm(32)
    End Sub

    Private Sub kbAs_Click(sender As System.Object, e As System.EventArgs) Handles kbAs.Click
        CallDataForm(33)
    End Sub

    Private Sub kbSe_Click(sender As System.Object, e As System.EventArgs) Handles kbSe.Click
        CallDataForm(34)
    End Sub

    Private Sub kbBr_Click(sender As System.Object, e As System.EventArgs) Handles kbBr.Click
        CallDataForm(35)
    End Sub

    ''' <summary>
    ''' kbKr, kbRb and kbSr (36 to 38) are in no list. They stay visible between the nonmetal kbBr
    ''' (35) and the transition kbY (39) whatever the menus are set to.
    ''' </summary>
    Private Sub kbKr_Click(sender As System.Object, e As System.EventArgs) Handles kbKr.Click
        CallDataForm(36)
    End Sub

    Private Sub kbRb_Click(sender As System.Object, e As System.EventArgs) Handles kbRb.Click
        CallDataForm(37)
    End Sub

    Private Sub kbSr_Click(sender As System.Object, e As System.EventArgs) Handles kbSr.Click
        CallDataForm(38)
    End Sub

    Private Sub kbY_Click(sender As System.Object, e As System.EventArgs) Handles kbY.Click
        CallDataForm(39)
    End Sub

    Private Sub kbZr_Click(sender As System.Object, e As System.EventArgs) Handles kbZr.Click
        CallDataForm(40)
    End Sub

    Private Sub kbNb_Click(sender As System.Object, e As System.EventArgs) Handles kbNb.Click
        CallDataForm(41)
    End Sub

    Private Sub kbMo_Click(sender As System.Object, e As System.EventArgs) Handles kbMo.Click
        CallDataForm(42)
    End Sub

    Private Sub kbTc_Click(sender As System.Object, e As System.EventArgs) Handles kbTc.Click
        CallDataForm(43)
    End Sub

    Private Sub kbRu_Click(sender As System.Object, e As System.EventArgs) Handles kbRu.Click
        CallDataForm(44)
    End Sub

    Private Sub kbRh_Click(sender As System.Object, e As System.EventArgs) Handles kbRh.Click
        CallDataForm(45)
    End Sub

    Private Sub kbPd_Click(sender As System.Object, e As System.EventArgs) Handles kbPd.Click
        CallDataForm(46)
    End Sub

    Private Sub kbAg_Click(sender As System.Object, e As System.EventArgs) Handles kbAg.Click
        CallDataForm(47)
    End Sub

    Private Sub kbCd_Click(sender As System.Object, e As System.EventArgs) Handles kbCd.Click
        CallDataForm(48)
    End Sub

    Private Sub kbIn_Click(sender As System.Object, e As System.EventArgs) Handles kbIn.Click
        CallDataForm(49)
    End Sub

    Private Sub kbSn_Click(sender As System.Object, e As System.EventArgs) Handles kbSn.Click
        CallDataForm(50)
    End Sub

    Private Sub kbSb_Click(sender As System.Object, e As System.EventArgs) Handles kbSb.Click
        CallDataForm(51)
    End Sub

    Private Sub kbTe_Click(sender As System.Object, e As System.EventArgs) Handles kbTe.Click
        CallDataForm(52)
    End Sub

    Private Sub kbI_Click(sender As System.Object, e As System.EventArgs) Handles kbI.Click
        CallDataForm(53)
    End Sub

    ''' <summary>
    ''' kbXe, kbCs and kbBa (54 to 56) are in no list either, so the buttons 54 to 71 form one
    ''' unbroken stretch that the menus here never hide.
    ''' </summary>
    Private Sub kbXe_Click(sender As System.Object, e As System.EventArgs) Handles kbXe.Click
        CallDataForm(54)
    End Sub

    Private Sub kbCs_Click(sender As System.Object, e As System.EventArgs) Handles kbCs.Click
        CallDataForm(55)
    End Sub

    Private Sub kbBa_Click(sender As System.Object, e As System.EventArgs) Handles kbBa.Click
        CallDataForm(56)
    End Sub

    ''' <summary>
    ''' kbLa through kbLu (57 to 71) are in none of the three toggle lists, so those menus never
    ''' hide them; only Lantanídeos does.
    ''' </summary>
    Private Sub kbLa_Click(sender As System.Object, e As System.EventArgs) Handles kbLa.Click
        CallDataForm(57)
    End Sub

    Private Sub kbCe_Click(sender As System.Object, e As System.EventArgs) Handles kbCe.Click
        CallDataForm(58)
    End Sub

    Private Sub kbPr_Click(sender As System.Object, e As System.EventArgs) Handles kbPr.Click
        CallDataForm(59)
    End Sub

    Private Sub kbNd_Click(sender As System.Object, e As System.EventArgs) Handles kbNd.Click
        CallDataForm(60)
    End Sub

    Private Sub kbPm_Click(sender As System.Object, e As System.EventArgs) Handles kbPm.Click
        CallDataForm(61)
    End Sub

    Private Sub kbSm_Click(sender As System.Object, e As System.EventArgs) Handles kbSm.Click
        CallDataForm(62)
    End Sub

    Private Sub kbEu_Click(sender As System.Object, e As System.EventArgs) Handles kbEu.Click
        CallDataForm(63)
    End Sub

    Private Sub kbGd_Click(sender As System.Object, e As System.EventArgs) Handles kbGd.Click
        CallDataForm(64)
    End Sub

    Private Sub kbTb_Click(sender As System.Object, e As System.EventArgs) Handles kbTb.Click
        CallDataForm(65)
    End Sub

    Private Sub kbDy_Click(sender As System.Object, e As System.EventArgs) Handles kbDy.Click
        CallDataForm(66)
    End Sub

    Private Sub kbHo_Click(sender As System.Object, e As System.EventArgs) Handles kbHo.Click
        CallDataForm(67)
    End Sub

    Private Sub kbEr_Click(sender As System.Object, e As System.EventArgs) Handles kbEr.Click
        CallDataForm(68)
    End Sub

    Private Sub kbTm_Click(sender As System.Object, e As System.EventArgs) Handles kbTm.Click
        CallDataForm(69)
    End Sub

    Private Sub kbYb_Click(sender As System.Object, e As System.EventArgs) Handles kbYb.Click
        CallDataForm(70)
    End Sub

    Private Sub kbLu_Click(sender As System.Object, e As System.EventArgs) Handles kbLu.Click
        CallDataForm(71)
    End Sub

    ''' <summary>
    ''' kbHf (72) starts the transition list again after the buttons for 57 to 71, which are in none
    ''' of the lists.
    ''' </summary>
    Private Sub kbHf_Click(sender As System.Object, e As System.EventArgs) Handles kbHf.Click
        CallDataForm(72)
    End Sub

    Private Sub kbTa_Click(sender As System.Object, e As System.EventArgs) Handles kbTa.Click
        CallDataForm(73)
    End Sub

    Private Sub kbW_Click(sender As System.Object, e As System.EventArgs) Handles kbW.Click
        CallDataForm(74)
    End Sub

    Private Sub kbRe_Click(sender As System.Object, e As System.EventArgs) Handles kbRe.Click
        CallDataForm(75)
    End Sub

    Private Sub kbOs_Click(sender As System.Object, e As System.EventArgs) Handles kbOs.Click
        CallDataForm(76)
    End Sub

    Private Sub kbIr_Click(sender As System.Object, e As System.EventArgs) Handles kbIr.Click
        CallDataForm(77)
    End Sub

    Private Sub kbPt_Click(sender As System.Object, e As System.EventArgs) Handles kbPt.Click
        CallDataForm(78)
    End Sub

    Private Sub kbAu_Click(sender As System.Object, e As System.EventArgs) Handles kbAu.Click
        CallDataForm(79)
    End Sub

    Private Sub kbHg_Click(sender As System.Object, e As System.EventArgs) Handles kbHg.Click
        CallDataForm(80)
    End Sub

    Private Sub kbTl_Click(sender As System.Object, e As System.EventArgs) Handles kbTl.Click
        CallDataForm(81)
    End Sub

    Private Sub kbPb_Click(sender As System.Object, e As System.EventArgs) Handles kbPb.Click
        CallDataForm(82)
    End Sub

    Private Sub kbBi_Click(sender As System.Object, e As System.EventArgs) Handles kbBi.Click
        CallDataForm(83)
    End Sub

    ''' <summary>
    ''' 84, 85 and 86 each get a different treatment: kbPo follows the semimetal menu, kbAt the
    ''' nonmetal menu, and kbRn follows none.
    ''' </summary>
    Private Sub kbPo_Click(sender As System.Object, e As System.EventArgs) Handles kbPo.Click
        CallDataForm(84)
    End Sub

    Private Sub kbAt_Click(sender As System.Object, e As System.EventArgs) Handles kbAt.Click
        CallDataForm(85)
    End Sub

    ''' <summary>
    ''' kbRn, kbFr and kbRa (86 to 88) are in no list, so together with kbAc to kbLr they make an
    ''' unbroken stretch, 86 to 103, that stays visible.
    ''' </summary>
    Private Sub kbRn_Click(sender As System.Object, e As System.EventArgs) Handles kbRn.Click
        CallDataForm(86)
    End Sub

    Private Sub kbFr_Click(sender As System.Object, e As System.EventArgs) Handles kbFr.Click
        CallDataForm(87)
    End Sub

    Private Sub kbRa_Click(sender As System.Object, e As System.EventArgs) Handles kbRa.Click
        CallDataForm(88)
    End Sub

    ''' <summary>
    ''' kbAc through kbLr (89 to 103) are in none of the three toggle lists, so these menus never
    ''' hide them.
    ''' </summary>
    Private Sub kbAc_Click(sender As System.Object, e As System.EventArgs) Handles kbAc.Click
        CallDataForm(89)
    End Sub

    Private Sub kbTh_Click(sender As System.Object, e As System.EventArgs) Handles kbTh.Click
        CallDataForm(90)
    End Sub

    Private Sub kbPa_Click(sender As System.Object, e As System.EventArgs) Handles kbPa.Click
        CallDataForm(91)
    End Sub

    Private Sub kbU_Click(sender As System.Object, e As System.EventArgs) Handles kbU.Click
        CallDataForm(92)
    End Sub

    Private Sub kbNp_Click(sender As System.Object, e As System.EventArgs) Handles kbNp.Click
        CallDataForm(93)
    End Sub

    Private Sub kbPu_Click(sender As System.Object, e As System.EventArgs) Handles kbPu.Click
        CallDataForm(94)
    End Sub

    Private Sub kbAm_Click(sender As System.Object, e As System.EventArgs) Handles kbAm.Click
        CallDataForm(95)
    End Sub

    Private Sub kbCm_Click(sender As System.Object, e As System.EventArgs) Handles kbCm.Click
        CallDataForm(96)
    End Sub

    Private Sub kbBk_Click(sender As System.Object, e As System.EventArgs) Handles kbBk.Click
        CallDataForm(97)
    End Sub

    Private Sub kbCf_Click(sender As System.Object, e As System.EventArgs) Handles kbCf.Click
        CallDataForm(98)
    End Sub

    Private Sub kbEs_Click(sender As System.Object, e As System.EventArgs) Handles kbEs.Click
        CallDataForm(99)
    End Sub

    Private Sub kbFm_Click(sender As System.Object, e As System.EventArgs) Handles kbFm.Click
        CallDataForm(100)
    End Sub

    Private Sub kbMd_Click(sender As System.Object, e As System.EventArgs) Handles kbMd.Click
        CallDataForm(101)
    End Sub

    Private Sub kbNo_Click(sender As System.Object, e As System.EventArgs) Handles kbNo.Click
        CallDataForm(102)
    End Sub

    Private Sub kbLr_Click(sender As System.Object, e As System.EventArgs) Handles kbLr.Click
        CallDataForm(103)
    End Sub

    ''' <summary>
    ''' From kbRf (104) to kbCn (112) every button is in the transition list, so unchecking that
    ''' menu hides every button from 104 up.
    ''' </summary>
    Private Sub kbRf_Click(sender As System.Object, e As System.EventArgs) Handles kbRf.Click
        CallDataForm(104)
    End Sub

    Private Sub kbDb_Click(sender As System.Object, e As System.EventArgs) Handles kbDb.Click
        CallDataForm(105)
    End Sub

    Private Sub kbSg_Click(sender As System.Object, e As System.EventArgs) Handles kbSg.Click
        CallDataForm(106)
    End Sub

    Private Sub kbBh_Click(sender As System.Object, e As System.EventArgs) Handles kbBh.Click
        CallDataForm(107)
    End Sub

    Private Sub kbHs_Click(sender As System.Object, e As System.EventArgs) Handles kbHs.Click
        CallDataForm(108)
    End Sub

    ''' <summary>
    ''' kbMt, kbDs and kbRg (109 to 111) are in the transition-metal list, so they are hidden and
    ''' shown with the buttons around them.
    ''' </summary>
    Private Sub kbMt_Click(sender As System.Object, e As System.EventArgs) Handles kbMt.Click
        CallDataForm(109)
    End Sub

    Private Sub kbDs_Click(sender As System.Object, e As System.EventArgs) Handles kbDs.Click
        CallDataForm(110)
    End Sub

    Private Sub kbRg_Click(sender As System.Object, e As System.EventArgs) Handles kbRg.Click
        CallDataForm(111)
    End Sub

    ''' <summary>
    ''' kbCn passes 112, the highest number in this file and the last entry of the transition list,
    ''' so it is hidden whenever that menu is unchecked.
    ''' </summary>
    Private Sub kbCn_Click(sender As System.Object, e As System.EventArgs) Handles kbCn.Click
        CallDataForm(112)
    End Sub
End Class
