''' <summary>
''' Handles the about dialog's link labels: each click opens one fixed web page, and the handlers
''' share no state, so they work in any order.
''' </summary>
Public Class frmAbout

    Private Sub kllMS_LinkClicked(sender As Object, e As EventArgs) Handles kllMS.LinkClicked
        ' Process.Start is given a web address instead of a program path, so the shell opens it in
        ' the registered browser.
        System.Diagnostics.Process.Start("http://www.microsoft.com/")
    End Sub

    Private Sub kllRL_LinkClicked(sender As Object, e As EventArgs) Handles kllRL.LinkClicked
        System.Diagnostics.Process.Start("http://autor.example/")
    End Sub

    Private Sub kllRLB_LinkClicked(sender As Object, e As EventArgs) Handles kllRLB.LinkClicked
        System.Diagnostics.Process.Start("http://blog.autor.example/")
    End Sub

    Private Sub kllWP_LinkClicked(sender As Object, e As EventArgs) Handles kllWP.LinkClicked
        System.Diagnostics.Process.Start("http://en.wikipedia.org/wiki/Main_Page")
    End Sub

    Private Sub kllCF_LinkClicked(sender As Object, e As EventArgs) Handles kllCF.LinkClicked
        System.Diagnostics.Process.Start("http://www.componentfactory.com/")
    End Sub
End Class
