Imports System.Runtime.ExceptionServices

''' <summary>Opens the program's modal windows the way a click does, and looks at them while open.</summary>
Module Dialogs

    ''' <summary>
    ''' Runs click, which must open a modal form of type T; inspect gets that form while it is shown,
    ''' then the form is closed, which ends the click. Fails if no such form opened.
    ''' </summary>
    Sub ClickAndInspect(Of T As Form)(click As Action, inspect As Action(Of T))
        Dim opened As Boolean = False
        Dim failure As ExceptionDispatchInfo = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim shown As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                    If shown Is Nothing Then Return
                    timer.Stop()
                    opened = True
                    Try
                        inspect(shown)
                    Catch ex As Exception
                        failure = ExceptionDispatchInfo.Capture(ex)
                    End Try
                    shown.Close()
                End Sub
            timer.Start()
            click()
        End Using
        Assert.True(opened, GetType(T).Name & " did not open")
        failure?.Throw()
    End Sub

    Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    Function MenuItem(form As Form, name As String) As ToolStripMenuItem
        Dim menu As MenuStrip = Find(Of MenuStrip)(form, "msMenu")
        Dim items = menu.Items.OfType(Of ToolStripMenuItem)().SelectMany(
            Function(top) {top}.Concat(top.DropDownItems.OfType(Of ToolStripMenuItem)()))
        Return items.Single(Function(item) item.Name = name)
    End Function

End Module
