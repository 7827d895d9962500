Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'kbPd
        '
        Me.kbPd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPd.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPd.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbPd.TabIndex = 67
        Me.ttTip.SetToolTip(Me.kbPd, "Paládio")
        Me.kbPd.Values.Text = "Pd"
        '
        'kbNi
        '
        Me.kbNi.Location = New System.Drawing.Point(407, 167)
        Me.kbNi.Name = "kbNi"
        Me.kbNi.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNi.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNi.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNi.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNi.Size = New System.Drawing.Size(41, 41)
        Me.kbNi.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNi.StateCommon.Border.Rounding = 0
        Me.kbNi.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbNi.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNi.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNi.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNi.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNi.TabIndex = 49
        Me.ttTip.SetToolTip(Me.kbNi, "Níquel")
        Me.kbNi.Values.Text = "Ni"
        '
        'kbBk
        '
        Me.kbBk.Location = New System.Drawing.Point(447, 372)
        Me.kbBk.Name = "kbBk"
        Me.kbBk.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBk.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBk.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBk.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBk.Size = New System.Drawing.Size(41, 41)
        Me.kbBk.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBk.StateCommon.Border.Rounding = 0
        Me.kbBk.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbBk.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBk.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBk.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBk.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBk.TabIndex = 137
        Me.ttTip.SetToolTip(Me.kbBk, "Berquélio")
        Me.kbBk.Values.Text = "Bk"
        '
        'kbTb
        '
        Me.kbTb.Location = New System.Drawing.Point(447, 332)
        Me.kbTb.Name = "kbTb"
        Me.kbTb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTb.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTb.Size = New System.Drawing.Size(41, 41)
        Me.kbTb.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTb.StateCommon.Border.Rounding = 0
        Me.kbTb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTb.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTb.TabIndex = 122
        Me.ttTip.SetToolTip(Me.kbTb, "Térbio")
        Me.kbTb.Values.Text = "Tb"
        '
        'kbAu
        '
        Me.kbAu.Location = New System.Drawing.Point(447, 247)
        Me.kbAu.Name = "kbAu"
        Me.kbAu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAu.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAu.Size = New System.Drawing.Size(41, 41)
        Me.kbAu.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAu.StateCommon.Border.Rounding = 0
        Me.kbAu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAu.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAu.TabIndex = 75
        Me.ttTip.SetToolTip(Me.kbAu, "Ouro")
        Me.kbAu.Values.Text = "Au"
        '
        'kbAg
        '
        Me.kbAg.Location = New System.Drawing.Point(447, 207)
        Me.kbAg.Name = "kbAg"
        Me.kbAg.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAg.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAg.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAg.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAg.Size = New System.Drawing.Size(41, 41)
        Me.kbAg.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAg.StateCommon.Border.Rounding = 0
        Me.kbAg.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAg.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAg.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAg.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAg.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbAg.TabIndex = 74
        Me.ttTip.SetToolTip(Me.kbAg, "Prata")
        Me.kbAg.Values.Text = "Ag"
        '
        'kbCu
        '
        Me.kbCu.Location = New System.Drawing.Point(447, 167)
        Me.kbCu.Name = "kbCu"
        Me.kbCu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCu.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCu.Size = New System.Drawing.Size(41, 41)
        Me.kbCu.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCu.StateCommon.Border.Rounding = 0
        Me.kbCu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCu.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCu.TabIndex = 73
        Me.ttTip.SetToolTip(Me.kbCu, "Cobre")
        Me.kbCu.Values.Text = "Cu"
        '
        'kbCf
        '
        Me.kbCf.Location = New System.Drawing.Point(487, 372)
        Me.kbCf.Name = "kbCf"
        Me.kbCf.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCf.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCf.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCf.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCf.Size = New System.Drawing.Size(41, 41)
        Me.kbCf.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCf.StateCommon.Border.Rounding = 0
        Me.kbCf.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbCf.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCf.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCf.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCf.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCf.TabIndex = 138
        Me.ttTip.SetToolTip(Me.kbCf, "Califórnio")
        Me.kbCf.Values.Text = "Cf"
        '
        'kbDy
        '
        Me.kbDy.Location = New System.Drawing.Point(487, 332)
        Me.kbDy.Name = "kbDy"
        Me.kbDy.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDy.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDy.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDy.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbDy.Size = New System.Drawing.Size(41, 41)
        Me.kbDy.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbDy.StateCommon.Border.Rounding = 0
        Me.kbDy.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbDy.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDy.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDy.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDy.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbDy.TabIndex = 123
        Me.ttTip.SetToolTip(Me.kbDy, "Disprósio")
        Me.kbDy.Values.Text = "Dy"
        '
        'kbCn
        '
        Me.kbCn.Location = New System.Drawing.Point(487, 287)
        Me.kbCn.Name = "kbCn"
        Me.kbCn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCn.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCn.Size = New System.Drawing.Size(41, 41)
        Me.kbCn.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCn.StateCommon.Border.Rounding = 0
        Me.kbCn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbCn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCn.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCn.TabIndex = 81
        Me.ttTip.SetToolTip(Me.kbCn, "Copernício")
        Me.kbCn.Values.Text = "Cn"
        '
        'kbHg
        '
        Me.kbHg.Location = New System.Drawing.Point(487, 247)
        Me.kbHg.Name = "kbHg"
        Me.kbHg.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHg.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHg.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHg.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHg.Size = New System.Drawing.Size(41, 41)
        Me.kbHg.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHg.StateCommon.Border.Rounding = 0
        Me.kbHg.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHg.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHg.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHg.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHg.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHg.TabIndex = 80
        Me.ttTip.SetToolTip(Me.kbHg, "Mercúrio")
        Me.kbHg.Values.Text = "Hg"
        '
        'kbCd
        '
        Me.kbCd.Location = New System.Drawing.Point(487, 207)
        Me.kbCd.Name = "kbCd"
        Me.kbCd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCd.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCd.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCd.Size = New System.Drawing.Size(41, 41)
        Me.kbCd.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCd.StateCommon.Border.Rounding = 0
        Me.kbCd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCd.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCd.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbCd.TabIndex = 79
        Me.ttTip.SetToolTip(Me.kbCd, "Cádmio")
        Me.kbCd.Values.Text = "Cd"
        '
        'kbZn
        '
        Me.kbZn.Location = New System.Drawing.Point(487, 167)
        Me.kbZn.Name = "kbZn"
        Me.kbZn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbZn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbZn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbZn.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbZn.Size = New System.Drawing.Size(41, 41)
        Me.kbZn.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbZn.StateCommon.Border.Rounding = 0
        Me.kbZn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbZn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbZn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbZn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbZn.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbZn.TabIndex = 78
        Me.ttTip.SetToolTip(Me.kbZn, "Zinco")
        Me.kbZn.Values.Text = "Zn"
        '
        'kbEs
        '
        Me.kbEs.Location = New System.Drawing.Point(527, 372)
        Me.kbEs.Name = "kbEs"
        Me.kbEs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbEs.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbEs.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEs.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEs.Size = New System.Drawing.Size(41, 41)
        Me.kbEs.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEs.StateCommon.Border.Rounding = 0
        Me.kbEs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbEs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbEs.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbEs.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEs.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEs.TabIndex = 139
        Me.ttTip.SetToolTip(Me.kbEs, "Einstéinio")
        Me.kbEs.Values.Text = "Es"
        '
        'kbHo
        '
        Me.kbHo.Location = New System.Drawing.Point(527, 332)
        Me.kbHo.Name = "kbHo"
        Me.kbHo.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHo.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHo.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHo.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHo.Size = New System.Drawing.Size(41, 41)
        Me.kbHo.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHo.StateCommon.Border.Rounding = 0
        Me.kbHo.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbHo.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHo.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHo.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHo.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbHo.TabIndex = 124
        Me.ttTip.SetToolTip(Me.kbHo, "Hólmio")
        Me.kbHo.Values.Text = "Ho"
        '
        'kbTl
        '
        Me.kbTl.Location = New System.Drawing.Point(527, 247)
        Me.kbTl.Name = "kbTl"
        Me.kbTl.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTl.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTl.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTl.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTl.Size = New System.Drawing.Size(41, 41)
        Me.kbTl.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTl.StateCommon.Border.Rounding = 0
        Me.kbTl.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTl.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTl.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTl.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTl.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTl.TabIndex = 89
        Me.ttTip.SetToolTip(Me.kbTl, "Tálio")
        Me.kbTl.Values.Text = "Tl"
        '
        'kbIn
        '
        Me.kbIn.Location = New System.Drawing.Point(527, 207)
        Me.kbIn.Name = "kbIn"
        Me.kbIn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbIn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbIn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbIn.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbIn.Size = New System.Drawing.Size(41, 41)
        Me.kbIn.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbIn.StateCommon.Border.Rounding = 0
        Me.kbIn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbIn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbIn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbIn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbIn.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbIn.TabIndex = 82
        Me.ttTip.SetToolTip(Me.kbIn, "Índio")
        Me.kbIn.Values.Text = "In"
        '
        'kbGa
        '
        Me.kbGa.Location = New System.Drawing.Point(527, 167)
        Me.kbGa.Name = "kbGa"
        Me.kbGa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGa.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbGa.Size = New System.Drawing.Size(41, 41)
        Me.kbGa.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbGa.StateCommon.Border.Rounding = 0
        Me.kbGa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGa.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbGa.TabIndex = 70
        Me.ttTip.SetToolTip(Me.kbGa, "Gálio")
        Me.kbGa.Values.Text = "Ga"
        '
        'kbFm
        '
        Me.kbFm.Location = New System.Drawing.Point(567, 372)
        Me.kbFm.Name = "kbFm"
        Me.kbFm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbFm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbFm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbFm.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbFm.Size = New System.Drawing.Size(41, 41)
        Me.kbFm.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbFm.StateCommon.Border.Rounding = 0
        Me.kbFm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbFm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbFm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbFm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbFm.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbFm.TabIndex = 142
        Me.ttTip.SetToolTip(Me.kbFm, "Férmio")
        Me.kbFm.Values.Text = "Fm"
        '
        'kbEr
        '
        Me.kbEr.Location = New System.Drawing.Point(567, 332)
        Me.kbEr.Name = "kbEr"
        Me.kbEr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbEr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbEr.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEr.Size = New System.Drawing.Size(41, 41)
        Me.kbEr.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEr.StateCommon.Border.Rounding = 0
        Me.kbEr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbEr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbEr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbEr.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbEr.TabIndex = 127
        Me.ttTip.SetToolTip(Me.kbEr, "Érbio")
        Me.kbEr.Values.Text = "Er"
        '
        'kbPb
        '
        Me.kbPb.Location = New System.Drawing.Point(567, 247)
        Me.kbPb.Name = "kbPb"
        Me.kbPb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPb.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbPb.Size = New System.Drawing.Size(41, 41)
        Me.kbPb.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbPb.StateCommon.Border.Rounding = 0
        Me.kbPb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPb.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbPb.TabIndex = 84
        Me.ttTip.SetToolTip(Me.kbPb, "Chumbo")
        Me.kbPb.Values.Text = "Pb"
        '
        'kbSn
        '
        Me.kbSn.Location = New System.Drawing.Point(567, 207)
        Me.kbSn.Name = "kbSn"
        Me.kbSn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSn.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbSn.Size = New System.Drawing.Size(41, 41)
        Me.kbSn.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbSn.StateCommon.Border.Rounding = 0
        Me.kbSn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSn.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbSn.TabIndex = 83
        Me.ttTip.SetToolTip(Me.kbSn, "Estanho")
        Me.kbSn.Values.Text = "Sn"
        '
        'kbMd
        '
        Me.kbMd.Location = New System.Drawing.Point(607, 372)
        Me.kbMd.Name = "kbMd"
        Me.kbMd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbMd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbMd.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMd.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbMd.Size = New System.Drawing.Size(41, 41)
        Me.kbMd.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbMd.StateCommon.Border.Rounding = 0
        Me.kbMd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbMd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbMd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbMd.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMd.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbMd.TabIndex = 140
        Me.ttTip.SetToolTip(Me.kbMd, "Mendelévio")
        Me.kbMd.Values.Text = "Md"
        '
        'kbTm
        '
        Me.kbTm.Location = New System.Drawing.Point(607, 332)
        Me.kbTm.Name = "kbTm"
        Me.kbTm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTm.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTm.Size = New System.Drawing.Size(41, 41)
        Me.kbTm.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTm.StateCommon.Border.Rounding = 0
        Me.kbTm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTm.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTm.TabIndex = 125
        Me.ttTip.SetToolTip(Me.kbTm, "Túlio")
        Me.kbTm.Values.Text = "Tm"
        '
        'kbBi
        '
        Me.kbBi.Location = New System.Drawing.Point(607, 247)
        Me.kbBi.Name = "kbBi"
        Me.kbBi.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBi.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBi.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBi.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBi.Size = New System.Drawing.Size(41, 41)
        Me.kbBi.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBi.StateCommon.Border.Rounding = 0
        Me.kbBi.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbBi.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBi.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBi.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBi.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbBi.TabIndex = 87
        Me.ttTip.SetToolTip(Me.kbBi, "Bismuto")
        Me.kbBi.Values.Text = "Bi"
        '
        'kbNo
        '
        Me.kbNo.Location = New System.Drawing.Point(647, 372)
        Me.kbNo.Name = "kbNo"
        Me.kbNo.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNo.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNo.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNo.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNo.Size = New System.Drawing.Size(41, 41)
        Me.kbNo.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNo.StateCommon.Border.Rounding = 0
        Me.kbNo.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbNo.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNo.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNo.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNo.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbNo.TabIndex = 141
        Me.ttTip.SetToolTip(Me.kbNo, "Nobélio")
        Me.kbNo.Values.Text = "No"
        '
        'kbYb
        '
        Me.kbYb.Location = New System.Drawing.Point(647, 332)
        Me.kbYb.Name = "kbYb"
        Me.kbYb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbYb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbYb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbYb.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbYb.Size = New System.Drawing.Size(41, 41)
        Me.kbYb.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbYb.StateCommon.Border.Rounding = 0
        Me.kbYb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbYb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbYb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbYb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbYb.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbYb.TabIndex = 126
        Me.ttTip.SetToolTip(Me.kbYb, "Itérbio")
        Me.kbYb.Values.Text = "Yb"
        '
        'kbTe
        '
        Me.kbTe.Location = New System.Drawing.Point(647, 207)
        Me.kbTe.Name = "kbTe"
        Me.kbTe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTe.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTe.Size = New System.Drawing.Size(41, 41)
        Me.kbTe.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTe.StateCommon.Border.Rounding = 0
        Me.kbTe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTe.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbTe.TabIndex = 91
        Me.ttTip.SetToolTip(Me.kbTe, "Telúrio")
        Me.kbTe.Values.Text = "Te"
        '
        'kbLr
        '
        Me.kbLr.Location = New System.Drawing.Point(687, 372)
        Me.kbLr.Name = "kbLr"
        Me.kbLr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbLr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbLr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLr.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLr.Size = New System.Drawing.Size(41, 41)
        Me.kbLr.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLr.StateCommon.Border.Rounding = 0
        Me.kbLr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbLr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbLr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbLr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLr.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLr.TabIndex = 143
        Me.ttTip.SetToolTip(Me.kbLr, "Laurêncio")
        Me.kbLr.Values.Text = "Lr"
        '
        'kbLu
        '
        Me.kbLu.Location = New System.Drawing.Point(687, 332)
        Me.kbLu.Name = "kbLu"
        Me.kbLu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLu.OverrideDefault.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLu.Size = New System.Drawing.Size(41, 41)
        Me.kbLu.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLu.StateCommon.Border.Rounding = 0
        Me.kbLu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbLu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLu.StateNormal.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kbLu.TabIndex = 128
        Me.ttTip.SetToolTip(Me.kbLu, "Lutécio")
        Me.kbLu.Values.Text = "Lu"
        '
        'khg18
        '
        Me.khg18.AutoSize = False
        Me.khg18.Location = New System.Drawing.Point(727, 7)
        Me.khg18.Name = "khg18"
        Me.khg18.Size = New System.Drawing.Size(41, 41)
        Me.khg18.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg18.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg18.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg18.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg18.TabIndex = 26
        Me.khg18.Values.Description = ""
        Me.khg18.Values.Heading = "18"
        Me.khg18.Values.Image = Nothing
        '
        'khg17
        '
        Me.khg17.AutoSize = False
        Me.khg17.Location = New System.Drawing.Point(687, 7)
        Me.khg17.Name = "khg17"
        Me.khg17.Size = New System.Drawing.Size(41, 41)
        Me.khg17.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg17.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg17.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg17.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg17.TabIndex = 25
        Me.khg17.Values.Description = ""
        Me.khg17.Values.Heading = "17"
        Me.khg17.Values.Image = Nothing
        '
        'khg16
        '
        Me.khg16.AutoSize = False
        Me.khg16.Location = New System.Drawing.Point(647, 7)
        Me.khg16.Name = "khg16"
        Me.khg16.Size = New System.Drawing.Size(41, 41)
        Me.khg16.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg16.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg16.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg16.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg16.TabIndex = 24
        Me.khg16.Values.Description = ""
        Me.khg16.Values.Heading = "16"
        Me.khg16.Values.Image = Nothing
        '
        'khg15
        '
        Me.khg15.AutoSize = False
        Me.khg15.Location = New System.Drawing.Point(607, 7)
        Me.khg15.Name = "khg15"
        Me.khg15.Size = New System.Drawing.Size(41, 41)
        Me.khg15.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg15.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg15.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg15.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg15.TabIndex = 23
        Me.khg15.Values.Description = ""
        Me.khg15.Values.Heading = "15"
        Me.khg15.Values.Image = Nothing
        '
        'khg14
        '
        Me.khg14.AutoSize = False
        Me.khg14.Location = New System.Drawing.Point(567, 7)
        Me.khg14.Name = "khg14"
        Me.khg14.Size = New System.Drawing.Size(41, 41)
        Me.khg14.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg14.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg14.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg14.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg14.TabIndex = 22
        Me.khg14.Values.Description = ""
        Me.khg14.Values.Heading = "14"
        Me.khg14.Values.Image = Nothing
        '
        'khg13
        '
        Me.khg13.AutoSize = False
        Me.khg13.Location = New System.Drawing.Point(527, 7)
        Me.khg13.Name = "khg13"
        Me.khg13.Size = New System.Drawing.Size(41, 41)
        Me.khg13.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg13.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg13.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg13.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg13.TabIndex = 21
        Me.khg13.Values.Description = ""
        Me.khg13.Values.Heading = "13"
        Me.khg13.Values.Image = Nothing
        '
        'khg12
        '
        Me.khg12.AutoSize = False
        Me.khg12.Location = New System.Drawing.Point(487, 7)
        Me.khg12.Name = "khg12"
        Me.khg12.Size = New System.Drawing.Size(41, 41)
        Me.khg12.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg12.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg12.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg12.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg12.TabIndex = 20
        Me.khg12.Values.Description = ""
        Me.khg12.Values.Heading = "12"
    End Sub
End Class
