Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'kbSb
        '
        Me.kbSb.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSb.Size = New System.Drawing.Size(41, 41)
        Me.kbSb.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSb.StateCommon.Border.Rounding = 0
        Me.kbSb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSb.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSb.TabIndex = 86
        Me.ttTip.SetToolTip(Me.kbSb, "Antimónio")
        Me.kbSb.Values.Text = "Sb"
        '
        'kbPo
        '
        Me.kbPo.Location = New System.Drawing.Point(647, 247)
        Me.kbPo.Name = "kbPo"
        Me.kbPo.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPo.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPo.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPo.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPo.Size = New System.Drawing.Size(41, 41)
        Me.kbPo.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPo.StateCommon.Border.Rounding = 0
        Me.kbPo.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPo.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPo.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPo.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPo.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPo.TabIndex = 92
        Me.ttTip.SetToolTip(Me.kbPo, "Polónio")
        Me.kbPo.Values.Text = "Po"
        '
        'kbRn
        '
        Me.kbRn.Location = New System.Drawing.Point(727, 247)
        Me.kbRn.Name = "kbRn"
        Me.kbRn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbRn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbRn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRn.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRn.Size = New System.Drawing.Size(41, 41)
        Me.kbRn.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRn.StateCommon.Border.Rounding = 0
        Me.kbRn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbRn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbRn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRn.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRn.TabIndex = 107
        Me.ttTip.SetToolTip(Me.kbRn, "Rádon")
        Me.kbRn.Values.Text = "Rn"
        '
        'kbXe
        '
        Me.kbXe.Location = New System.Drawing.Point(727, 207)
        Me.kbXe.Name = "kbXe"
        Me.kbXe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbXe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbXe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbXe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbXe.Size = New System.Drawing.Size(41, 41)
        Me.kbXe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbXe.StateCommon.Border.Rounding = 0
        Me.kbXe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbXe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbXe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbXe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbXe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbXe.TabIndex = 106
        Me.ttTip.SetToolTip(Me.kbXe, "Xénon")
        Me.kbXe.Values.Text = "Xe"
        '
        'kbSe
        '
        Me.kbSe.Location = New System.Drawing.Point(647, 167)
        Me.kbSe.Name = "kbSe"
        Me.kbSe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbSe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbSe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSe.Size = New System.Drawing.Size(41, 41)
        Me.kbSe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSe.StateCommon.Border.Rounding = 0
        Me.kbSe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbSe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbSe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSe.TabIndex = 77
        Me.ttTip.SetToolTip(Me.kbSe, "Selénio")
        Me.kbSe.Values.Text = "Se"
        '
        'kbAt
        '
        Me.kbAt.Location = New System.Drawing.Point(687, 247)
        Me.kbAt.Name = "kbAt"
        Me.kbAt.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAt.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAt.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAt.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAt.Size = New System.Drawing.Size(41, 41)
        Me.kbAt.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAt.StateCommon.Border.Rounding = 0
        Me.kbAt.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAt.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAt.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAt.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAt.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAt.TabIndex = 112
        Me.ttTip.SetToolTip(Me.kbAt, "Ástato")
        Me.kbAt.Values.Text = "At"
        '
        'kbI
        '
        Me.kbI.Location = New System.Drawing.Point(687, 207)
        Me.kbI.Name = "kbI"
        Me.kbI.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbI.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbI.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbI.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbI.Size = New System.Drawing.Size(41, 41)
        Me.kbI.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbI.StateCommon.Border.Rounding = 0
        Me.kbI.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbI.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbI.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbI.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbI.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbI.TabIndex = 111
        Me.ttTip.SetToolTip(Me.kbI, "Iodo")
        Me.kbI.Values.Text = "I"
        '
        'kbKr
        '
        Me.kbKr.Location = New System.Drawing.Point(727, 167)
        Me.kbKr.Name = "kbKr"
        Me.kbKr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbKr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbKr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbKr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbKr.Size = New System.Drawing.Size(41, 41)
        Me.kbKr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbKr.StateCommon.Border.Rounding = 0
        Me.kbKr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbKr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbKr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbKr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbKr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbKr.TabIndex = 105
        Me.ttTip.SetToolTip(Me.kbKr, "Crípton")
        Me.kbKr.Values.Text = "Kr"
        '
        'kbBr
        '
        Me.kbBr.Location = New System.Drawing.Point(687, 167)
        Me.kbBr.Name = "kbBr"
        Me.kbBr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBr.Size = New System.Drawing.Size(41, 41)
        Me.kbBr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBr.StateCommon.Border.Rounding = 0
        Me.kbBr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbBr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBr.TabIndex = 110
        Me.ttTip.SetToolTip(Me.kbBr, "Bromo")
        Me.kbBr.Values.Text = "Br"
        '
        'kbAs
        '
        Me.kbAs.Location = New System.Drawing.Point(607, 167)
        Me.kbAs.Name = "kbAs"
        Me.kbAs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAs.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAs.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAs.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAs.Size = New System.Drawing.Size(41, 41)
        Me.kbAs.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAs.StateCommon.Border.Rounding = 0
        Me.kbAs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAs.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAs.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAs.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAs.TabIndex = 72
        Me.ttTip.SetToolTip(Me.kbAs, "Arsénio")
        Me.kbAs.Values.Text = "As"
        '
        'kbGe
        '
        Me.kbGe.Location = New System.Drawing.Point(567, 167)
        Me.kbGe.Name = "kbGe"
        Me.kbGe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGe.Size = New System.Drawing.Size(41, 41)
        Me.kbGe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGe.StateCommon.Border.Rounding = 0
        Me.kbGe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbGe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGe.TabIndex = 71
        Me.ttTip.SetToolTip(Me.kbGe, "Germânio")
        Me.kbGe.Values.Text = "Ge"
        '
        'kbK
        '
        Me.kbK.Location = New System.Drawing.Point(47, 167)
        Me.kbK.Name = "kbK"
        Me.kbK.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbK.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbK.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbK.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbK.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbK.Size = New System.Drawing.Size(41, 41)
        Me.kbK.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbK.StateCommon.Border.Rounding = 0
        Me.kbK.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbK.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbK.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbK.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbK.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbK.TabIndex = 30
        Me.ttTip.SetToolTip(Me.kbK, "Potássio")
        Me.kbK.Values.Text = "K"
        '
        'kbAr
        '
        Me.kbAr.Location = New System.Drawing.Point(727, 127)
        Me.kbAr.Name = "kbAr"
        Me.kbAr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAr.Size = New System.Drawing.Size(41, 41)
        Me.kbAr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAr.StateCommon.Border.Rounding = 0
        Me.kbAr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAr.TabIndex = 104
        Me.ttTip.SetToolTip(Me.kbAr, "Árgon")
        Me.kbAr.Values.Text = "Ar"
        '
        'kbCl
        '
        Me.kbCl.Location = New System.Drawing.Point(687, 127)
        Me.kbCl.Name = "kbCl"
        Me.kbCl.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCl.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCl.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCl.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCl.Size = New System.Drawing.Size(41, 41)
        Me.kbCl.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCl.StateCommon.Border.Rounding = 0
        Me.kbCl.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCl.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCl.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCl.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCl.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCl.TabIndex = 103
        Me.ttTip.SetToolTip(Me.kbCl, "Cloro")
        Me.kbCl.Values.Text = "Cl"
        '
        'kbS
        '
        Me.kbS.Location = New System.Drawing.Point(647, 127)
        Me.kbS.Name = "kbS"
        Me.kbS.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbS.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbS.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbS.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbS.Size = New System.Drawing.Size(41, 41)
        Me.kbS.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbS.StateCommon.Border.Rounding = 0
        Me.kbS.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbS.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbS.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbS.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbS.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbS.TabIndex = 102
        Me.ttTip.SetToolTip(Me.kbS, "Enxofre")
        Me.kbS.Values.Text = "S"
        '
        'kbP
        '
        Me.kbP.Location = New System.Drawing.Point(607, 127)
        Me.kbP.Name = "kbP"
        Me.kbP.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbP.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbP.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbP.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbP.Size = New System.Drawing.Size(41, 41)
        Me.kbP.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbP.StateCommon.Border.Rounding = 0
        Me.kbP.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbP.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbP.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbP.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbP.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbP.TabIndex = 101
        Me.ttTip.SetToolTip(Me.kbP, "Fósforo")
        Me.kbP.Values.Text = "P"
        '
        'kbSi
        '
        Me.kbSi.Location = New System.Drawing.Point(567, 127)
        Me.kbSi.Name = "kbSi"
        Me.kbSi.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSi.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSi.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSi.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSi.Size = New System.Drawing.Size(41, 41)
        Me.kbSi.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSi.StateCommon.Border.Rounding = 0
        Me.kbSi.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSi.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSi.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSi.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSi.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSi.TabIndex = 100
        Me.ttTip.SetToolTip(Me.kbSi, "Silício")
        Me.kbSi.Values.Text = "Si"
        '
        'kbAl
        '
        Me.kbAl.Location = New System.Drawing.Point(527, 127)
        Me.kbAl.Name = "kbAl"
        Me.kbAl.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAl.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAl.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAl.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAl.Size = New System.Drawing.Size(41, 41)
        Me.kbAl.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAl.StateCommon.Border.Rounding = 0
        Me.kbAl.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAl.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAl.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbAl.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbAl.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAl.TabIndex = 99
        Me.ttTip.SetToolTip(Me.kbAl, "Alumínio")
        Me.kbAl.Values.Text = "Al"
        '
        'kbMg
        '
        Me.kbMg.Location = New System.Drawing.Point(87, 127)
        Me.kbMg.Name = "kbMg"
        Me.kbMg.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMg.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMg.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMg.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMg.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMg.Size = New System.Drawing.Size(41, 41)
        Me.kbMg.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMg.StateCommon.Border.Rounding = 0
        Me.kbMg.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbMg.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMg.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMg.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMg.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMg.TabIndex = 42
        Me.ttTip.SetToolTip(Me.kbMg, "Magnésio")
        Me.kbMg.Values.Text = "Mg"
        '
        'kbNa
        '
        Me.kbNa.Location = New System.Drawing.Point(47, 127)
        Me.kbNa.Name = "kbNa"
        Me.kbNa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbNa.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbNa.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbNa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNa.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNa.Size = New System.Drawing.Size(41, 41)
        Me.kbNa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNa.StateCommon.Border.Rounding = 0
        Me.kbNa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbNa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbNa.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbNa.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbNa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNa.TabIndex = 29
        Me.ttTip.SetToolTip(Me.kbNa, "Sódio")
        Me.kbNa.Values.Text = "Na"
        '
        'kbNe
        '
        Me.kbNe.Location = New System.Drawing.Point(727, 87)
        Me.kbNe.Name = "kbNe"
        Me.kbNe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNe.Size = New System.Drawing.Size(41, 41)
        Me.kbNe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNe.StateCommon.Border.Rounding = 0
        Me.kbNe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNe.TabIndex = 109
        Me.ttTip.SetToolTip(Me.kbNe, "Néon")
        Me.kbNe.Values.Text = "Ne"
        '
        'kbF
        '
        Me.kbF.Location = New System.Drawing.Point(687, 87)
        Me.kbF.Name = "kbF"
        Me.kbF.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbF.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbF.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbF.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbF.Size = New System.Drawing.Size(41, 41)
        Me.kbF.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbF.StateCommon.Border.Rounding = 0
        Me.kbF.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbF.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbF.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbF.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbF.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbF.TabIndex = 97
        Me.ttTip.SetToolTip(Me.kbF, "Flúor")
        Me.kbF.Values.Text = "F"
        '
        'kbO
        '
        Me.kbO.Location = New System.Drawing.Point(647, 87)
        Me.kbO.Name = "kbO"
        Me.kbO.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbO.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbO.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbO.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbO.Size = New System.Drawing.Size(41, 41)
        Me.kbO.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbO.StateCommon.Border.Rounding = 0
        Me.kbO.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbO.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbO.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbO.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbO.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbO.TabIndex = 96
        Me.ttTip.SetToolTip(Me.kbO, "Oxigénio")
        Me.kbO.Values.Text = "O"
        '
        'kbN
        '
        Me.kbN.Location = New System.Drawing.Point(607, 87)
        Me.kbN.Name = "kbN"
        Me.kbN.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbN.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbN.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbN.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbN.Size = New System.Drawing.Size(41, 41)
        Me.kbN.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbN.StateCommon.Border.Rounding = 0
        Me.kbN.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbN.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbN.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbN.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbN.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbN.TabIndex = 95
        Me.ttTip.SetToolTip(Me.kbN, "Nitrogénio")
        Me.kbN.Values.Text = "N"
        '
        'kbC
        '
        Me.kbC.Location = New System.Drawing.Point(567, 87)
        Me.kbC.Name = "kbC"
        Me.kbC.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbC.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbC.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbC.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbC.Size = New System.Drawing.Size(41, 41)
        Me.kbC.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbC.StateCommon.Border.Rounding = 0
        Me.kbC.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbC.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbC.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbC.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbC.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbC.TabIndex = 94
        Me.ttTip.SetToolTip(Me.kbC, "Carbono")
        Me.kbC.Values.Text = "C"
        '
        'kbB
        '
        Me.kbB.Location = New System.Drawing.Point(527, 87)
        Me.kbB.Name = "kbB"
        Me.kbB.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbB.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbB.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbB.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbB.Size = New System.Drawing.Size(41, 41)
        Me.kbB.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbB.StateCommon.Border.Rounding = 0
        Me.kbB.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbB.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbB.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbB.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbB.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbB.TabIndex = 98
        Me.ttTip.SetToolTip(Me.kbB, "Boro")
        Me.kbB.Values.Text = "B"
        '
        'kbBe
        '
        Me.kbBe.Location = New System.Drawing.Point(87, 87)
        Me.kbBe.Name = "kbBe"
        Me.kbBe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBe.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBe.Size = New System.Drawing.Size(41, 41)
        Me.kbBe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBe.StateCommon.Border.Rounding = 0
        Me.kbBe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbBe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBe.TabIndex = 54
        Me.ttTip.SetToolTip(Me.kbBe, "Berílio")
        Me.kbBe.Values.Text = "Be"
        '
        'kbLi
        '
        Me.kbLi.Location = New System.Drawing.Point(47, 87)
        Me.kbLi.Name = "kbLi"
        Me.kbLi.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbLi.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbLi.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbLi.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLi.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLi.Size = New System.Drawing.Size(41, 41)
        Me.kbLi.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLi.StateCommon.Border.Rounding = 0
        Me.kbLi.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbLi.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbLi.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbLi.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbLi.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLi.TabIndex = 28
        Me.ttTip.SetToolTip(Me.kbLi, "Lítio")
        Me.kbLi.Values.Text = "Li"
        '
        'kbHe
        '
        Me.kbHe.Location = New System.Drawing.Point(727, 47)
        Me.kbHe.Name = "kbHe"
        Me.kbHe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbHe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbHe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHe.Size = New System.Drawing.Size(41, 41)
        Me.kbHe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHe.StateCommon.Border.Rounding = 0
        Me.kbHe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbHe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbHe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHe.TabIndex = 108
        Me.ttTip.SetToolTip(Me.kbHe, "Hélio")
        Me.kbHe.Values.Text = "He"
        '
        'kbH
        '
        Me.kbH.Location = New System.Drawing.Point(47, 47)
        Me.kbH.Name = "kbH"
        Me.kbH.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbH.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbH.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbH.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbH.Size = New System.Drawing.Size(41, 41)
        Me.kbH.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbH.StateCommon.Border.Rounding = 0
        Me.kbH.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbH.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbH.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbH.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbH.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbH.TabIndex = 27
        Me.ttTip.SetToolTip(Me.kbH, "Hidrogénio")
        Me.kbH.Values.Text = "H"
        '
        'kbFr
        '
        Me.kbFr.Location = New System.Drawing.Point(47, 287)
        Me.kbFr.Name = "kbFr"
        Me.kbFr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbFr.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbFr.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbFr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFr.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFr.Size = New System.Drawing.Size(41, 41)
        Me.kbFr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFr.StateCommon.Border.Rounding = 0
        Me.kbFr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbFr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbFr.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbFr.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbFr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFr.TabIndex = 33
        Me.ttTip.SetToolTip(Me.kbFr, "Frâncio")
        Me.kbFr.Values.Text = "Fr"
        '
        'kbCs
        '
        Me.kbCs.Location = New System.Drawing.Point(47, 247)
        Me.kbCs.Name = "kbCs"
        Me.kbCs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbCs.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbCs.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbCs.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCs.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCs.Size = New System.Drawing.Size(41, 41)
        Me.kbCs.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCs.StateCommon.Border.Rounding = 0
        Me.kbCs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbCs.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbCs.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbCs.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCs.TabIndex = 32
        Me.ttTip.SetToolTip(Me.kbCs, "Césio")
        Me.kbCs.Values.Text = "Cs"
        '
        'kbRb
        '
        Me.kbRb.Location = New System.Drawing.Point(47, 207)
        Me.kbRb.Name = "kbRb"
        Me.kbRb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbRb.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.kbRb.OverrideDefault.Border.Color1 = System.Drawing.Color.Gray
        Me.kbRb.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRb.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRb.Size = New System.Drawing.Size(41, 41)
        Me.kbRb.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRb.StateCommon.Border.Rounding = 0
        Me.kbRb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbRb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kbRb.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.kbRb.StateNormal.Border.Color1 = System.Drawing.Color.Gray
        Me.kbRb.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRb.TabIndex = 31
        Me.ttTip.SetToolTip(Me.kbRb, "Rubídio")
        Me.kbRb.Values.Text = "Rb"
        '
        'kbAc
        '
        Me.kbAc.Location = New System.Drawing.Point(127, 372)
        Me.kbAc.Name = "kbAc"
        Me.kbAc.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAc.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAc.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAc.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAc.Size = New System.Drawing.Size(41, 41)
        Me.kbAc.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAc.StateCommon.Border.Rounding = 0
        Me.kbAc.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbAc.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAc.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAc.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAc.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAc.TabIndex = 133
        Me.ttTip.SetToolTip(Me.kbAc, "Actínio")
        Me.kbAc.Values.Text = "Ac"
        '
        'kbLa
        '
        Me.kbLa.Location = New System.Drawing.Point(127, 332)
        Me.kbLa.Name = "kbLa"
        Me.kbLa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLa.Size = New System.Drawing.Size(41, 41)
        Me.kbLa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLa.StateCommon.Border.Rounding = 0
        Me.kbLa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbLa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLa.TabIndex = 118
        Me.ttTip.SetToolTip(Me.kbLa, "Lantânio")
        Me.kbLa.Values.Text = "La"
        '
        'kbTh
        '
        Me.kbTh.Location = New System.Drawing.Point(167, 372)
        Me.kbTh.Name = "kbTh"
        Me.kbTh.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbTh.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbTh.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTh.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTh.Size = New System.Drawing.Size(41, 41)
        Me.kbTh.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTh.StateCommon.Border.Rounding = 0
        Me.kbTh.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTh.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbTh.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbTh.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
