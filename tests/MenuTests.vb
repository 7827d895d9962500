Imports ComponentFactory.Krypton.Toolkit

Public Class MenuTests

    ''' <summary>Each Mostrar item and the back colour of the buttons of its group.</summary>
    Private Shared ReadOnly Groups As New Dictionary(Of String, Color) From {
        {"tsmiGasesNobres", Color.FromArgb(255, 192, 255)},
        {"tsmiNaoMetais", Color.FromArgb(192, 255, 255)},
        {"tsmiSemimetais", Color.FromArgb(192, 255, 192)},
        {"tsmiMetaisAlcalinos", Color.FromArgb(224, 224, 224)},
        {"tsmiMetaisAlcalinoTerrosos", Color.FromArgb(255, 192, 192)},
        {"tsmiMetaisDeTransicao", Color.FromArgb(255, 224, 192)},
        {"tsmiLantanideos", Color.FromArgb(255, 255, 192)},
        {"tsmiActinideos", Color.FromArgb(192, 192, 255)}}

    <Fact>
    Public Sub EachGroupItemHidesExactlyItsButtonsAndShowsThemAgain()
        Using main As New frmMain
            main.Show()
            ' The buttons are collected once, and every group pass below checks all of them.
            Dim buttons = Find(Of KryptonPanel)(main, "kpBack").Controls.OfType(Of KryptonButton)().ToList()
            For Each group In Groups
                Dim item As ToolStripMenuItem = MenuItem(main, group.Key)
                ' Every group item must start checked, with all buttons shown.
                Assert.True(item.Checked)
                item.PerformClick()
                Assert.False(item.Checked)
                For Each button In buttons
                    ' Group membership comes from the button's normal back colour; comparing
                    ' ToArgb values keeps a named Color from differing from an equal ARGB one.
                    Dim inGroup As Boolean = button.StateNormal.Back.Color1.ToArgb() = group.Value.ToArgb()
                    Assert.True(button.Visible = Not inGroup, group.Key & " left " & button.Name & " Visible = " & button.Visible)
                Next
                ' The second click must restore every button before the next group, so each group
                ' is checked starting from a full table.
                item.PerformClick()
                Assert.True(item.Checked)
                Assert.All(buttons, Sub(b) Assert.True(b.Visible, b.Name))
            Next
            Assert.Contains(buttons, Function(b) b.Name = "kbMt" AndAlso b.StateNormal.Back.Color1.ToArgb() = Groups("tsmiMetaisDeTransicao").ToArgb())
            ' The header is not a button, so the colour loop never covers it; after the loop's two
            ' clicks the lanthanides item is checked again, and this single click unchecks it.
            Dim lanthanides As KryptonHeader = Find(Of KryptonHeader)(main, "khp6_2")
            MenuItem(main, "tsmiLantanideos").PerformClick()
            Assert.False(lanthanides.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutItemOpensTheAboutBox()
        Using main As New frmMain
            main.Show()
            ' MenuItem is evaluated here, so the delegate is bound to that item before the click
            ' runs.
            ClickAndInspect(Of frmAbout)(AddressOf MenuItem(main, "tsmiAbout").PerformClick,
                Sub(about)
                    Assert.Contains("112 elementos", Find(Of KryptonRichTextBox)(about, "KryptonRichTextBox1").Text)
                    Dim header As KryptonHeaderGroup = Find(Of KryptonHeaderGroup)(about, "KryptonHeaderGroup1")
                    Assert.Equal("Tabela Periódica", header.ValuesPrimary.Heading)
                    ' Controls.OfType counts only direct children of the panel, so the five link
                    ' labels must sit directly inside it.
                    Assert.Equal(5, header.Panel.Controls.OfType(Of KryptonLinkLabel)().Count())
                End Sub)
        End Using
    End Sub

End Class
