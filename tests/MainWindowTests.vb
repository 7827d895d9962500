Imports ComponentFactory.Krypton.Toolkit

Public Class MainWindowTests

    <Fact>
    Public Sub OpensWithTheWholeTable()
        Using main As New frmMain
            main.Show()
            Dim back As KryptonPanel = Find(Of KryptonPanel)(main, "kpBack")
            Dim buttons = back.Controls.OfType(Of KryptonButton)().ToList()
            ' This is two more buttons than the 112 data rows that ElementTests checks.
            Assert.Equal(114, buttons.Count)
            Assert.Equal(27, back.Controls.OfType(Of KryptonHeader)().Count())
            Assert.Equal("Fe", Find(Of KryptonButton)(main, "kbFe").Text)
            Assert.Equal("Tabela Periódica", main.Text)
            ' No two buttons share a place, so none hides another.
            Assert.Equal(114, buttons.Select(Function(b) b.Location).Distinct().Count())
            ' MenuItem searches only top-level items and their direct drop-down items, so
            ' tsmiAbout must sit at one of those two levels.
            Assert.Equal("Sobre a Tabela Periódica", MenuItem(main, "tsmiAbout").Text)
        End Using
    End Sub

End Class
