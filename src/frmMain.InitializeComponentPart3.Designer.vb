Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.kbTh.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTh.TabIndex = 134
        Me.ttTip.SetToolTip(Me.kbTh, "Tório")
        Me.kbTh.Values.Text = "Th"
        '
        'kbOs
        '
        Me.kbOs.Location = New System.Drawing.Point(327, 247)
        Me.kbOs.Name = "kbOs"
        Me.kbOs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbOs.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbOs.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbOs.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbOs.Size = New System.Drawing.Size(41, 41)
        Me.kbOs.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbOs.StateCommon.Border.Rounding = 0
        Me.kbOs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbOs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbOs.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbOs.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbOs.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbOs.TabIndex = 61
        Me.ttTip.SetToolTip(Me.kbOs, "Ósmio")
        Me.kbOs.Values.Text = "Os"
        '
        'kbIr
        '
        Me.kbIr.Location = New System.Drawing.Point(367, 247)
        Me.kbIr.Name = "kbIr"
        Me.kbIr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbIr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbIr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbIr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbIr.Size = New System.Drawing.Size(41, 41)
        Me.kbIr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbIr.StateCommon.Border.Rounding = 0
        Me.kbIr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbIr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbIr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbIr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbIr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbIr.TabIndex = 65
        Me.ttTip.SetToolTip(Me.kbIr, "Irídio")
        Me.kbIr.Values.Text = "Ir"
        '
        'kbPt
        '
        Me.kbPt.Location = New System.Drawing.Point(407, 247)
        Me.kbPt.Name = "kbPt"
        Me.kbPt.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPt.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPt.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPt.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPt.Size = New System.Drawing.Size(41, 41)
        Me.kbPt.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPt.StateCommon.Border.Rounding = 0
        Me.kbPt.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPt.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPt.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPt.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPt.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPt.TabIndex = 68
        Me.ttTip.SetToolTip(Me.kbPt, "Platina")
        Me.kbPt.Values.Text = "Pt"
        '
        'kbRf
        '
        Me.kbRf.Location = New System.Drawing.Point(167, 287)
        Me.kbRf.Name = "kbRf"
        Me.kbRf.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRf.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRf.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRf.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRf.Size = New System.Drawing.Size(41, 41)
        Me.kbRf.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRf.StateCommon.Border.Rounding = 0
        Me.kbRf.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbRf.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRf.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRf.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRf.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRf.TabIndex = 39
        Me.ttTip.SetToolTip(Me.kbRf, "Rutherfórdio")
        Me.kbRf.Values.Text = "Rf"
        '
        'kbDb
        '
        Me.kbDb.Location = New System.Drawing.Point(207, 287)
        Me.kbDb.Name = "kbDb"
        Me.kbDb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDb.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDb.Size = New System.Drawing.Size(41, 41)
        Me.kbDb.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDb.StateCommon.Border.Rounding = 0
        Me.kbDb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbDb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDb.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDb.TabIndex = 48
        Me.ttTip.SetToolTip(Me.kbDb, "Dúbnio")
        Me.kbDb.Values.Text = "Db"
        '
        'kbSg
        '
        Me.kbSg.Location = New System.Drawing.Point(247, 287)
        Me.kbSg.Name = "kbSg"
        Me.kbSg.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSg.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSg.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSg.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSg.Size = New System.Drawing.Size(41, 41)
        Me.kbSg.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSg.StateCommon.Border.Rounding = 0
        Me.kbSg.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbSg.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSg.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSg.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSg.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSg.TabIndex = 53
        Me.ttTip.SetToolTip(Me.kbSg, "Seabórgio")
        Me.kbSg.Values.Text = "Sg"
        '
        'kbBh
        '
        Me.kbBh.Location = New System.Drawing.Point(287, 287)
        Me.kbBh.Name = "kbBh"
        Me.kbBh.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBh.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBh.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBh.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBh.Size = New System.Drawing.Size(41, 41)
        Me.kbBh.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBh.StateCommon.Border.Rounding = 0
        Me.kbBh.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbBh.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBh.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBh.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBh.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBh.TabIndex = 58
        Me.ttTip.SetToolTip(Me.kbBh, "Bóhrio")
        Me.kbBh.Values.Text = "Bh"
        '
        'kbHs
        '
        Me.kbHs.Location = New System.Drawing.Point(327, 287)
        Me.kbHs.Name = "kbHs"
        Me.kbHs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHs.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHs.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHs.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHs.Size = New System.Drawing.Size(41, 41)
        Me.kbHs.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHs.StateCommon.Border.Rounding = 0
        Me.kbHs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbHs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHs.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHs.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHs.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHs.TabIndex = 62
        Me.ttTip.SetToolTip(Me.kbHs, "Hássio")
        Me.kbHs.Values.Text = "Hs"
        '
        'kbMt
        '
        Me.kbMt.Location = New System.Drawing.Point(367, 287)
        Me.kbMt.Name = "kbMt"
        Me.kbMt.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMt.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMt.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMt.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMt.Size = New System.Drawing.Size(41, 41)
        Me.kbMt.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMt.StateCommon.Border.Rounding = 0
        Me.kbMt.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbMt.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMt.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMt.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMt.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMt.TabIndex = 66
        Me.ttTip.SetToolTip(Me.kbMt, "Meitnério")
        Me.kbMt.Values.Text = "Mt"
        '
        'kbDs
        '
        Me.kbDs.Location = New System.Drawing.Point(407, 287)
        Me.kbDs.Name = "kbDs"
        Me.kbDs.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDs.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDs.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDs.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDs.Size = New System.Drawing.Size(41, 41)
        Me.kbDs.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDs.StateCommon.Border.Rounding = 0
        Me.kbDs.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbDs.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbDs.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbDs.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbDs.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbDs.TabIndex = 69
        Me.ttTip.SetToolTip(Me.kbDs, "Darmstácio")
        Me.kbDs.Values.Text = "Ds"
        '
        'kbRg
        '
        Me.kbRg.Location = New System.Drawing.Point(447, 287)
        Me.kbRg.Name = "kbRg"
        Me.kbRg.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRg.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRg.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRg.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRg.Size = New System.Drawing.Size(41, 41)
        Me.kbRg.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRg.StateCommon.Border.Rounding = 0
        Me.kbRg.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbRg.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRg.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRg.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRg.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRg.TabIndex = 76
        Me.ttTip.SetToolTip(Me.kbRg, "Roentgénio")
        Me.kbRg.Values.Text = "Rg"
        '
        'kbCe
        '
        Me.kbCe.Location = New System.Drawing.Point(167, 332)
        Me.kbCe.Name = "kbCe"
        Me.kbCe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCe.Size = New System.Drawing.Size(41, 41)
        Me.kbCe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCe.StateCommon.Border.Rounding = 0
        Me.kbCe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCe.TabIndex = 113
        Me.ttTip.SetToolTip(Me.kbCe, "Cério")
        Me.kbCe.Values.Text = "Ce"
        '
        'kbPr
        '
        Me.kbPr.Location = New System.Drawing.Point(207, 332)
        Me.kbPr.Name = "kbPr"
        Me.kbPr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPr.Size = New System.Drawing.Size(41, 41)
        Me.kbPr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPr.StateCommon.Border.Rounding = 0
        Me.kbPr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPr.TabIndex = 114
        Me.ttTip.SetToolTip(Me.kbPr, "Praseodímio")
        Me.kbPr.Values.Text = "Pr"
        '
        'kbNd
        '
        Me.kbNd.Location = New System.Drawing.Point(247, 332)
        Me.kbNd.Name = "kbNd"
        Me.kbNd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNd.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNd.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNd.Size = New System.Drawing.Size(41, 41)
        Me.kbNd.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNd.StateCommon.Border.Rounding = 0
        Me.kbNd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbNd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNd.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNd.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNd.TabIndex = 115
        Me.ttTip.SetToolTip(Me.kbNd, "Neodímio")
        Me.kbNd.Values.Text = "Nd"
        '
        'kbPm
        '
        Me.kbPm.Location = New System.Drawing.Point(287, 332)
        Me.kbPm.Name = "kbPm"
        Me.kbPm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPm.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPm.Size = New System.Drawing.Size(41, 41)
        Me.kbPm.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPm.StateCommon.Border.Rounding = 0
        Me.kbPm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPm.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPm.TabIndex = 116
        Me.ttTip.SetToolTip(Me.kbPm, "Promécio")
        Me.kbPm.Values.Text = "Pm"
        '
        'kbSm
        '
        Me.kbSm.Location = New System.Drawing.Point(327, 332)
        Me.kbSm.Name = "kbSm"
        Me.kbSm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSm.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSm.Size = New System.Drawing.Size(41, 41)
        Me.kbSm.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSm.StateCommon.Border.Rounding = 0
        Me.kbSm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSm.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSm.TabIndex = 117
        Me.ttTip.SetToolTip(Me.kbSm, "Samário")
        Me.kbSm.Values.Text = "Sm"
        '
        'kbEu
        '
        Me.kbEu.Location = New System.Drawing.Point(367, 332)
        Me.kbEu.Name = "kbEu"
        Me.kbEu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbEu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbEu.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbEu.Size = New System.Drawing.Size(41, 41)
        Me.kbEu.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbEu.StateCommon.Border.Rounding = 0
        Me.kbEu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbEu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbEu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbEu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbEu.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbEu.TabIndex = 119
        Me.ttTip.SetToolTip(Me.kbEu, "Európio")
        Me.kbEu.Values.Text = "Eu"
        '
        'kbGd
        '
        Me.kbGd.Location = New System.Drawing.Point(407, 332)
        Me.kbGd.Name = "kbGd"
        Me.kbGd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGd.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGd.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGd.Size = New System.Drawing.Size(41, 41)
        Me.kbGd.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGd.StateCommon.Border.Rounding = 0
        Me.kbGd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbGd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbGd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbGd.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbGd.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbGd.TabIndex = 120
        Me.ttTip.SetToolTip(Me.kbGd, "Gadolínio")
        Me.kbGd.Values.Text = "Gd"
        '
        'kbPa
        '
        Me.kbPa.Location = New System.Drawing.Point(207, 372)
        Me.kbPa.Name = "kbPa"
        Me.kbPa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPa.Size = New System.Drawing.Size(41, 41)
        Me.kbPa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPa.StateCommon.Border.Rounding = 0
        Me.kbPa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbPa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPa.TabIndex = 135
        Me.ttTip.SetToolTip(Me.kbPa, "Protactínio")
        Me.kbPa.Values.Text = "Pa"
        '
        'kbU
        '
        Me.kbU.Location = New System.Drawing.Point(247, 372)
        Me.kbU.Name = "kbU"
        Me.kbU.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbU.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbU.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbU.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbU.Size = New System.Drawing.Size(41, 41)
        Me.kbU.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbU.StateCommon.Border.Rounding = 0
        Me.kbU.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbU.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbU.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbU.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbU.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbU.TabIndex = 136
        Me.ttTip.SetToolTip(Me.kbU, "Urânio")
        Me.kbU.Values.Text = "U"
        '
        'kbNp
        '
        Me.kbNp.Location = New System.Drawing.Point(287, 372)
        Me.kbNp.Name = "kbNp"
        Me.kbNp.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNp.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNp.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNp.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNp.Size = New System.Drawing.Size(41, 41)
        Me.kbNp.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNp.StateCommon.Border.Rounding = 0
        Me.kbNp.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbNp.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNp.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbNp.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNp.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNp.TabIndex = 129
        Me.ttTip.SetToolTip(Me.kbNp, "Neptúnio")
        Me.kbNp.Values.Text = "Np"
        '
        'kbPu
        '
        Me.kbPu.Location = New System.Drawing.Point(327, 372)
        Me.kbPu.Name = "kbPu"
        Me.kbPu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPu.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPu.Size = New System.Drawing.Size(41, 41)
        Me.kbPu.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPu.StateCommon.Border.Rounding = 0
        Me.kbPu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbPu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbPu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPu.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPu.TabIndex = 130
        Me.ttTip.SetToolTip(Me.kbPu, "Plutónio")
        Me.kbPu.Values.Text = "Pu"
        '
        'kbAm
        '
        Me.kbAm.Location = New System.Drawing.Point(367, 372)
        Me.kbAm.Name = "kbAm"
        Me.kbAm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAm.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAm.Size = New System.Drawing.Size(41, 41)
        Me.kbAm.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAm.StateCommon.Border.Rounding = 0
        Me.kbAm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbAm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbAm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbAm.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbAm.TabIndex = 131
        Me.ttTip.SetToolTip(Me.kbAm, "Amerício")
        Me.kbAm.Values.Text = "Am"
        '
        'kbCm
        '
        Me.kbCm.Location = New System.Drawing.Point(407, 372)
        Me.kbCm.Name = "kbCm"
        Me.kbCm.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCm.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCm.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCm.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCm.Size = New System.Drawing.Size(41, 41)
        Me.kbCm.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCm.StateCommon.Border.Rounding = 0
        Me.kbCm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Yellow
        Me.kbCm.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCm.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbCm.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCm.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCm.TabIndex = 132
        Me.ttTip.SetToolTip(Me.kbCm, "Cúrio")
        Me.kbCm.Values.Text = "Cm"
        '
        'kbPd
        '
        Me.kbPd.Location = New System.Drawing.Point(407, 207)
        Me.kbPd.Name = "kbPd"
        Me.kbPd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbPd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbPd.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbPd.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPd.Size = New System.Drawing.Size(41, 41)
        Me.kbPd.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbPd.StateCommon.Border.Rounding = 0
        Me.kbPd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
    End Sub

End Class
