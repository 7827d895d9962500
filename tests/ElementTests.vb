Imports ComponentFactory.Krypton.Toolkit
Imports TabelaPeriodica.DadosDataSetTableAdapters

Public Class ElementTests

    <Fact>
    Public Sub ClickOnElementShowsItsProperties()
        Using main As New frmMain
            main.Show()
            Dim iron As KryptonButton = Find(Of KryptonButton)(main, "kbFe")
            ' ClickAndInspect starts its polling timer before this click, so the inspect lambda
            ' runs from a timer tick while frmData is open modally; an assertion that fails inside
            ' it is held until the dialog closes and then rethrown.
            ClickAndInspect(Of frmData)(AddressOf iron.PerformClick,
                Sub(data)
                    Assert.Equal("Propriedades do Ferro", data.Text)
                    ' This reads the Text of the one KryptonLabel with that name anywhere inside
                    ' frmData; Find calls Single, so a missing or duplicated label name fails the
                    ' test.
                    Dim shown = Function(name As String) Find(Of KryptonLabel)(data, name).Text
                    Assert.Equal("Ferro", shown("Nome"))
                    Assert.Equal("Fe", shown("Simbolo"))
                    Assert.Equal("26", shown("NAtomico"))
                    Assert.Equal("8", shown("Grupo"))
                    Assert.Equal("4", shown("Periodo"))
                    Assert.Equal("d", shown("Bloco"))
                    Assert.Equal("[Ar] 3d⁶ 4s²", shown("CfgElctr"))
                    Assert.NotNull(Find(Of PictureBox)(data, "pbImage").BackgroundImage)
                End Sub)
        End Using
    End Sub

    ''' <summary>frmData shows row Z - 1, so the rows must run 1 to 112 in order, each the button's element.</summary>
    <Fact>
    Public Sub DataRowsFollowAtomicNumbersAndButtons()
        Dim table As New DadosDataSet.ElementosDataTable
        ' Fill returns the number of rows loaded, so this requires exactly 112 rows before they
        ' are checked one by one.
        Assert.Equal(112, New ElementosTableAdapter().Fill(table))
        Using main As New frmMain
            ' ttTip is not public, so it is read by reflection as a non-public instance property
            ' of frmMain.
            Dim tips As ToolTip = CType(GetType(frmMain).GetProperty("ttTip", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), ToolTip)
            For row As Integer = 0 To 111
                Dim element As DadosDataSet.ElementosRow = table(row)
                ' Row index 25 must hold atomic number 26, which is iron, to match the Z - 1
                ' lookup.
                Assert.Equal(row + 1, element.Número_Atómico)
                ' The button name is "kb" followed by the stored symbol, so "Fe" gives kbFe; a
                ' symbol with no matching button makes Single throw.
                Dim button As KryptonButton = Find(Of KryptonButton)(main, "kb" & element.Símbolo)
                Assert.Equal(element.Nome, tips.GetToolTip(button))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GetImageTakesAnySymbolCaseAndRefusesOthers()
        Assert.NotNull(GetImageFromSymbol.GetImage("FE"))
        Assert.NotNull(GetImageFromSymbol.GetImage("fe"))
        Assert.NotNull(GetImageFromSymbol.GetImage("In"))
        Dim refused = Assert.Throws(Of ApplicationException)(Sub() GetImageFromSymbol.GetImage("Xx"))
        Assert.Equal("Xx não é um elemento válido.", refused.Message)
        ' The symbol match ignores letter case but not surrounding spaces, so " Fe" is refused
        ' like an unknown symbol.
        Assert.Throws(Of ApplicationException)(Sub() GetImageFromSymbol.GetImage(" Fe"))
    End Sub

End Class
