<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.KryptonPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.kllCF = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.kllWP = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.kllRLB = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.kllRL = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.kllMS = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonRichTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel
        '
        Me.KryptonPanel.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel.Name = "KryptonPanel"
        Me.KryptonPanel.Size = New System.Drawing.Size(306, 300)
        Me.KryptonPanel.TabIndex = 0
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.kllCF)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.kllWP)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.kllRLB)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.kllRL)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.kllMS)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonRichTextBox1)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(306, 300)
        Me.KryptonHeaderGroup1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateCommon.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.KryptonHeaderGroup1.TabIndex = 0
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = "v1.0"
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Tabela Periódica"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        '
        'kllCF
        '
        Me.kllCF.Location = New System.Drawing.Point(178, 210)
        Me.kllCF.Name = "kllCF"
        Me.kllCF.Size = New System.Drawing.Size(115, 20)
        Me.kllCF.TabIndex = 5
        Me.kllCF.Values.Text = "ComponentFactory"
        '
        'kllWP
        '
        Me.kllWP.Location = New System.Drawing.Point(98, 210)
        Me.kllWP.Name = "kllWP"
        Me.kllWP.Size = New System.Drawing.Size(64, 20)
        Me.kllWP.TabIndex = 4
        Me.kllWP.Values.Text = "Wikipedia"
        '
        'kllRLB
        '
        Me.kllRLB.Location = New System.Drawing.Point(149, 239)
        Me.kllRLB.Name = "kllRLB"
        Me.kllRLB.Size = New System.Drawing.Size(144, 20)
        Me.kllRLB.TabIndex = 3
        Me.kllRLB.Values.Text = "Autor Exemplo (Blog)"
        '
        'kllRL
        '
        Me.kllRL.Location = New System.Drawing.Point(11, 239)
        Me.kllRL.Name = "kllRL"
        Me.kllRL.Size = New System.Drawing.Size(108, 20)
        Me.kllRL.TabIndex = 2
        Me.kllRL.Values.Text = "Autor Exemplo"
        '
        'kllMS
        '
        Me.kllMS.Location = New System.Drawing.Point(11, 210)
        Me.kllMS.Name = "kllMS"
        Me.kllMS.Size = New System.Drawing.Size(62, 20)
        Me.kllMS.TabIndex = 1
        Me.kllMS.Values.Text = "Microsoft"
        '
        'KryptonRichTextBox1
        '
        Me.KryptonRichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonRichTextBox1.HideSelection = False
        Me.KryptonRichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonRichTextBox1.Name = "KryptonRichTextBox1"
        Me.KryptonRichTextBox1.ReadOnly = True
        Me.KryptonRichTextBox1.Size = New System.Drawing.Size(305, 204)
        Me.KryptonRichTextBox1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.KryptonRichTextBox1.TabIndex = 0
        Me.KryptonRichTextBox1.Text = resources.GetString("KryptonRichTextBox1.Text")
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(306, 300)
        Me.Controls.Add(Me.KryptonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Sobre a Tabela Periódica"
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonRichTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents kllMS As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents kllRL As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents kllRLB As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents kllWP As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents kllCF As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel

End Class
