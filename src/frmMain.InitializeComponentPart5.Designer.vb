Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Interface"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'khg12
        '
        Me.khg12.Values.Image = Nothing
        '
        'khg11
        '
        Me.khg11.AutoSize = False
        Me.khg11.Location = New System.Drawing.Point(447, 7)
        Me.khg11.Name = "khg11"
        Me.khg11.Size = New System.Drawing.Size(41, 41)
        Me.khg11.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg11.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg11.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg11.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg11.TabIndex = 19
        Me.khg11.Values.Description = ""
        Me.khg11.Values.Heading = "11"
        Me.khg11.Values.Image = Nothing
        '
        'khg10
        '
        Me.khg10.AutoSize = False
        Me.khg10.Location = New System.Drawing.Point(407, 7)
        Me.khg10.Name = "khg10"
        Me.khg10.Size = New System.Drawing.Size(41, 41)
        Me.khg10.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg10.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg10.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg10.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg10.TabIndex = 18
        Me.khg10.Values.Description = ""
        Me.khg10.Values.Heading = "10"
        Me.khg10.Values.Image = Nothing
        '
        'khg9
        '
        Me.khg9.AutoSize = False
        Me.khg9.Location = New System.Drawing.Point(367, 7)
        Me.khg9.Name = "khg9"
        Me.khg9.Size = New System.Drawing.Size(41, 41)
        Me.khg9.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg9.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg9.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg9.TabIndex = 17
        Me.khg9.Values.Description = ""
        Me.khg9.Values.Heading = "9"
        Me.khg9.Values.Image = Nothing
        '
        'khg8
        '
        Me.khg8.AutoSize = False
        Me.khg8.Location = New System.Drawing.Point(327, 7)
        Me.khg8.Name = "khg8"
        Me.khg8.Size = New System.Drawing.Size(41, 41)
        Me.khg8.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg8.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg8.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg8.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg8.TabIndex = 16
        Me.khg8.Values.Description = ""
        Me.khg8.Values.Heading = "8"
        Me.khg8.Values.Image = Nothing
        '
        'khg7
        '
        Me.khg7.AutoSize = False
        Me.khg7.Location = New System.Drawing.Point(287, 7)
        Me.khg7.Name = "khg7"
        Me.khg7.Size = New System.Drawing.Size(41, 41)
        Me.khg7.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg7.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg7.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg7.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg7.TabIndex = 15
        Me.khg7.Values.Description = ""
        Me.khg7.Values.Heading = "7"
        Me.khg7.Values.Image = Nothing
        '
        'khg6
        '
        Me.khg6.AutoSize = False
        Me.khg6.Location = New System.Drawing.Point(247, 7)
        Me.khg6.Name = "khg6"
        Me.khg6.Size = New System.Drawing.Size(41, 41)
        Me.khg6.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg6.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg6.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg6.TabIndex = 14
        Me.khg6.Values.Description = ""
        Me.khg6.Values.Heading = "6"
        Me.khg6.Values.Image = Nothing
        '
        'khg5
        '
        Me.khg5.AutoSize = False
        Me.khg5.Location = New System.Drawing.Point(207, 7)
        Me.khg5.Name = "khg5"
        Me.khg5.Size = New System.Drawing.Size(41, 41)
        Me.khg5.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg5.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg5.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg5.TabIndex = 13
        Me.khg5.Values.Description = ""
        Me.khg5.Values.Heading = "5"
        Me.khg5.Values.Image = Nothing
        '
        'khg4
        '
        Me.khg4.AutoSize = False
        Me.khg4.Location = New System.Drawing.Point(167, 7)
        Me.khg4.Name = "khg4"
        Me.khg4.Size = New System.Drawing.Size(41, 41)
        Me.khg4.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg4.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg4.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg4.TabIndex = 12
        Me.khg4.Values.Description = ""
        Me.khg4.Values.Heading = "4"
        Me.khg4.Values.Image = Nothing
        '
        'khg3
        '
        Me.khg3.AutoSize = False
        Me.khg3.Location = New System.Drawing.Point(127, 7)
        Me.khg3.Name = "khg3"
        Me.khg3.Size = New System.Drawing.Size(41, 41)
        Me.khg3.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg3.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg3.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg3.TabIndex = 11
        Me.khg3.Values.Description = ""
        Me.khg3.Values.Heading = "3"
        Me.khg3.Values.Image = Nothing
        '
        'khg2
        '
        Me.khg2.AutoSize = False
        Me.khg2.Location = New System.Drawing.Point(87, 7)
        Me.khg2.Name = "khg2"
        Me.khg2.Size = New System.Drawing.Size(41, 41)
        Me.khg2.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg2.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg2.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg2.TabIndex = 10
        Me.khg2.Values.Description = ""
        Me.khg2.Values.Heading = "2"
        Me.khg2.Values.Image = Nothing
        '
        'khg1
        '
        Me.khg1.AutoSize = False
        Me.khg1.Location = New System.Drawing.Point(47, 7)
        Me.khg1.Name = "khg1"
        Me.khg1.Size = New System.Drawing.Size(41, 41)
        Me.khg1.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khg1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khg1.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg1.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khg1.TabIndex = 9
        Me.khg1.Values.Description = ""
        Me.khg1.Values.Heading = "1"
        Me.khg1.Values.Image = Nothing
        '
        'khp7_2
        '
        Me.khp7_2.AutoSize = False
        Me.khp7_2.Location = New System.Drawing.Point(87, 372)
        Me.khp7_2.Name = "khp7_2"
        Me.khp7_2.Size = New System.Drawing.Size(41, 41)
        Me.khp7_2.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp7_2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp7_2.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp7_2.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp7_2.TabIndex = 8
        Me.khp7_2.Values.Description = ""
        Me.khp7_2.Values.Heading = "7"
        Me.khp7_2.Values.Image = Nothing
        '
        'khp6_2
        '
        Me.khp6_2.AutoSize = False
        Me.khp6_2.Location = New System.Drawing.Point(87, 332)
        Me.khp6_2.Name = "khp6_2"
        Me.khp6_2.Size = New System.Drawing.Size(41, 41)
        Me.khp6_2.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp6_2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp6_2.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp6_2.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp6_2.TabIndex = 7
        Me.khp6_2.Values.Description = ""
        Me.khp6_2.Values.Heading = "6"
        Me.khp6_2.Values.Image = Nothing
        '
        'khp7
        '
        Me.khp7.AutoSize = False
        Me.khp7.Location = New System.Drawing.Point(7, 287)
        Me.khp7.Name = "khp7"
        Me.khp7.Size = New System.Drawing.Size(41, 41)
        Me.khp7.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp7.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp7.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp7.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp7.TabIndex = 6
        Me.khp7.Values.Description = ""
        Me.khp7.Values.Heading = "7"
        Me.khp7.Values.Image = Nothing
        '
        'khp6
        '
        Me.khp6.AutoSize = False
        Me.khp6.Location = New System.Drawing.Point(7, 247)
        Me.khp6.Name = "khp6"
        Me.khp6.Size = New System.Drawing.Size(41, 41)
        Me.khp6.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp6.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp6.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp6.TabIndex = 5
        Me.khp6.Values.Description = ""
        Me.khp6.Values.Heading = "6"
        Me.khp6.Values.Image = Nothing
        '
        'khp5
        '
        Me.khp5.AutoSize = False
        Me.khp5.Location = New System.Drawing.Point(7, 207)
        Me.khp5.Name = "khp5"
        Me.khp5.Size = New System.Drawing.Size(41, 41)
        Me.khp5.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp5.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp5.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp5.TabIndex = 4
        Me.khp5.Values.Description = ""
        Me.khp5.Values.Heading = "5"
        Me.khp5.Values.Image = Nothing
        '
        'khp4
        '
        Me.khp4.AutoSize = False
        Me.khp4.Location = New System.Drawing.Point(7, 167)
        Me.khp4.Name = "khp4"
        Me.khp4.Size = New System.Drawing.Size(41, 41)
        Me.khp4.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp4.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp4.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp4.TabIndex = 3
        Me.khp4.Values.Description = ""
        Me.khp4.Values.Heading = "4"
        Me.khp4.Values.Image = Nothing
        '
        'khp3
        '
        Me.khp3.AutoSize = False
        Me.khp3.Location = New System.Drawing.Point(7, 127)
        Me.khp3.Name = "khp3"
        Me.khp3.Size = New System.Drawing.Size(41, 41)
        Me.khp3.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp3.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp3.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp3.TabIndex = 2
        Me.khp3.Values.Description = ""
        Me.khp3.Values.Heading = "3"
        Me.khp3.Values.Image = Nothing
        '
        'khp2
        '
        Me.khp2.AutoSize = False
        Me.khp2.Location = New System.Drawing.Point(7, 87)
        Me.khp2.Name = "khp2"
        Me.khp2.Size = New System.Drawing.Size(41, 41)
        Me.khp2.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp2.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp2.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp2.TabIndex = 1
        Me.khp2.Values.Description = ""
        Me.khp2.Values.Heading = "2"
        Me.khp2.Values.Image = Nothing
        '
        'khp1
        '
        Me.khp1.AutoSize = False
        Me.khp1.Location = New System.Drawing.Point(7, 47)
        Me.khp1.Name = "khp1"
        Me.khp1.Size = New System.Drawing.Size(41, 41)
        Me.khp1.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.khp1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.khp1.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp1.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.khp1.TabIndex = 0
        Me.khp1.Values.Description = ""
        Me.khp1.Values.Heading = "1"
        Me.khp1.Values.Image = Nothing
        '
        'ttTip
        '
        Me.ttTip.AutomaticDelay = 0
        ' AutomaticDelay = 0 also sets AutoPopDelay to 0, which Mono's ToolTip refuses with an
        ' exception once a tip is shown; the tip stays for the usual five seconds instead.
        Me.ttTip.AutoPopDelay = 5000
        Me.ttTip.ShowAlways = True
        '
        'frmMain
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 446)
        Me.Controls.Add(Me.kpBack)
        Me.Controls.Add(Me.msMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.Text = "Tabela Periódica"
        Me.TextExtra = "v1.0"
        Me.msMenu.ResumeLayout(False)
        Me.msMenu.PerformLayout()
        CType(Me.kpBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kpBack.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


#End Region
End Class
