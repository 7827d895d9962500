Imports System.Data.Sql
Imports System.Diagnostics
Imports System.Data.SqlClient
Imports FM = System.Windows.Forms
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Eventos"

    ''' <summary>
    ''' Each click builds a new frmData for the given atomic number and shows it modally. The call
    ''' blocks until the user closes it, then Dispose frees it, because a form closed from
    ''' ShowDialog is hidden rather than disposed.
    ''' </summary>
    Private Sub CallDataForm(ByVal atomicNumber As Integer)
        Dim f As New frmData(atomicNumber)
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiWebSite.Click
        ' Process.Start with a URL hands it to the shell, so it opens in the user's default
        ' browser.
        Process.Start("http://author-site.example/")
    End Sub

    Private Sub SobreATabelaPeriódicaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiAbout.Click
        ' Modal like the details form, and disposed for the same reason, since ShowDialog leaves
        ' the closed form undisposed.
        Dim F As New frmAbout
        F.ShowDialog()
        F.Dispose()
    End Sub

    ''' <summary>
    ''' Visibility copies the item's Checked value as read when Click fires. Nothing here changes
    ''' Checked, so the item must already have toggled it.
    ''' </summary>
    Private Sub tsmiActinideos_Click(sender As Object, e As EventArgs) Handles tsmiActinideos.Click
        ' khp7_2 and kbActinids are shown and hidden together with the fifteen actinide buttons.
        khp7_2.Visible = tsmiActinideos.Checked
        kbActinids.Visible = tsmiActinideos.Checked
        kbAc.Visible = tsmiActinideos.Checked
        kbTh.Visible = tsmiActinideos.Checked
        kbPa.Visible = tsmiActinideos.Checked
        kbU.Visible = tsmiActinideos.Checked
        kbNp.Visible = tsmiActinideos.Checked
        kbPu.Visible = tsmiActinideos.Checked
        kbAm.Visible = tsmiActinideos.Checked
        kbCm.Visible = tsmiActinideos.Checked
        kbBk.Visible = tsmiActinideos.Checked
        kbCf.Visible = tsmiActinideos.Checked
        kbEs.Visible = tsmiActinideos.Checked
        kbFm.Visible = tsmiActinideos.Checked
        kbMd.Visible = tsmiActinideos.Checked
        kbNo.Visible = tsmiActinideos.Checked
        kbLr.Visible = tsmiActinideos.Checked
    End Sub

    Private Sub tsmiLantanideos_Click(sender As Object, e As EventArgs) Handles tsmiLantanideos.Click
        ' khp6_2 and kbLanthanids follow the lanthanide buttons the same way.
        khp6_2.Visible = tsmiLantanideos.Checked
        kbLanthanids.Visible = tsmiLantanideos.Checked
        kbLa.Visible = tsmiLantanideos.Checked
        kbCe.Visible = tsmiLantanideos.Checked
        kbPr.Visible = tsmiLantanideos.Checked
        kbNd.Visible = tsmiLantanideos.Checked
        kbPm.Visible = tsmiLantanideos.Checked
        kbSm.Visible = tsmiLantanideos.Checked
        kbEu.Visible = tsmiLantanideos.Checked
        kbGd.Visible = tsmiLantanideos.Checked
        kbTb.Visible = tsmiLantanideos.Checked
        kbDy.Visible = tsmiLantanideos.Checked
        kbHo.Visible = tsmiLantanideos.Checked
        kbEr.Visible = tsmiLantanideos.Checked
        kbTm.Visible = tsmiLantanideos.Checked
        kbYb.Visible = tsmiLantanideos.Checked
        kbLu.Visible = tsmiLantanideos.Checked
    End Sub

    Private Sub tsmiMetaisAlcalinos_Click(sender As Object, e As EventArgs) Handles tsmiMetaisAlcalinos.Click
        ' kbH is not in this list, so hydrogen stays visible when the alkali metals are hidden.
        kbLi.Visible = tsmiMetaisAlcalinos.Checked
        kbNa.Visible = tsmiMetaisAlcalinos.Checked
        kbK.Visible = tsmiMetaisAlcalinos.Checked
        kbRb.Visible = tsmiMetaisAlcalinos.Checked
        kbCs.Visible = tsmiMetaisAlcalinos.Checked
        kbFr.Visible = tsmiMetaisAlcalinos.Checked
    End Sub

    Private Sub tsmiGasesNobres_Click(sender As Object, e As EventArgs) Handles tsmiGasesNobres.Click
        ' Each button is set by only one of these group handlers. The groups can be toggled in any
        ' order without one undoing another.
        kbHe.Visible = tsmiGasesNobres.Checked
        kbNe.Visible = tsmiGasesNobres.Checked
        kbAr.Visible = tsmiGasesNobres.Checked
        kbKr.Visible = tsmiGasesNobres.Checked
        kbXe.Visible = tsmiGasesNobres.Checked
        kbRn.Visible = tsmiGasesNobres.Checked
    End Sub

    Private Sub tsmiMetaisAlcalinoTerrosos_Click(sender As Object, e As EventArgs) Handles tsmiMetaisAlcalinoTerrosos.Click
        ' kbBe and kbRa must stay in this list. Leaving either out would keep it visible while the
        ' rest of its group is hidden.
        kbBe.Visible = tsmiMetaisAlcalinoTerrosos.Checked
        kbMg.Visible = tsmiMetaisAlcalinoTerrosos.Checked
        kbCa.Visible = tsmiMetaisAlcalinoTerrosos.Checked
        kbSr.Visible = tsmiMetaisAlcalinoTerrosos.Checked
        kbBa.Visible = tsmiMetaisAlcalinoTerrosos.Checked
        kbRa.Visible = tsmiMetaisAlcalinoTerrosos.Checked
    End Sub

#End Region

End Class
