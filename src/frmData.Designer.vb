<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmData
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.Bloco = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ElementosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosDataSet = New TabelaPeriodica.DadosDataSet()
        Me.Categoria = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Periodo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Grupo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Densidade = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PEbulicao = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PFusao = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ElctrCamada = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CfgElctr = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NMassa = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NAtomico = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Simbolo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Nome = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ElementosTableAdapter = New TabelaPeriodica.DadosDataSetTableAdapters.ElementosTableAdapter()
        Me.TableAdapterManager = New TabelaPeriodica.DadosDataSetTableAdapters.TableAdapterManager()
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel.SuspendLayout()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElementosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel
        '
        Me.KryptonPanel.Controls.Add(Me.pbImage)
        Me.KryptonPanel.Controls.Add(Me.Bloco)
        Me.KryptonPanel.Controls.Add(Me.Categoria)
        Me.KryptonPanel.Controls.Add(Me.Periodo)
        Me.KryptonPanel.Controls.Add(Me.Grupo)
        Me.KryptonPanel.Controls.Add(Me.Densidade)
        Me.KryptonPanel.Controls.Add(Me.PEbulicao)
        Me.KryptonPanel.Controls.Add(Me.PFusao)
        Me.KryptonPanel.Controls.Add(Me.ElctrCamada)
        Me.KryptonPanel.Controls.Add(Me.CfgElctr)
        Me.KryptonPanel.Controls.Add(Me.NMassa)
        Me.KryptonPanel.Controls.Add(Me.NAtomico)
        Me.KryptonPanel.Controls.Add(Me.Simbolo)
        Me.KryptonPanel.Controls.Add(Me.Nome)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel.Name = "KryptonPanel"
        Me.KryptonPanel.Size = New System.Drawing.Size(643, 354)
        Me.KryptonPanel.TabIndex = 0
        '
        'pbImage
        '
        Me.pbImage.BackColor = System.Drawing.Color.Transparent
        Me.pbImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbImage.Location = New System.Drawing.Point(385, 8)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(250, 250)
        Me.pbImage.TabIndex = 27
        Me.pbImage.TabStop = False
        '
        'Bloco
        '
        Me.Bloco.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Bloco", True))
        Me.Bloco.Location = New System.Drawing.Point(150, 324)
        Me.Bloco.Name = "Bloco"
        Me.Bloco.Size = New System.Drawing.Size(41, 20)
        Me.Bloco.TabIndex = 25
        Me.Bloco.Values.Text = "bloco"
        '
        'ElementosBindingSource
        '
        Me.ElementosBindingSource.DataMember = "Elementos"
        Me.ElementosBindingSource.DataSource = Me.DadosDataSet
        '
        'DadosDataSet
        '
        Me.DadosDataSet.DataSetName = "DadosDataSet"
        Me.DadosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Categoria
        '
        Me.Categoria.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Categoria", True))
        Me.Categoria.Location = New System.Drawing.Point(150, 298)
        Me.Categoria.Name = "Categoria"
        Me.Categoria.Size = New System.Drawing.Size(61, 20)
        Me.Categoria.TabIndex = 24
        Me.Categoria.Values.Text = "categoria"
        '
        'Periodo
        '
        Me.Periodo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Período", True))
        Me.Periodo.Location = New System.Drawing.Point(150, 272)
        Me.Periodo.Name = "Periodo"
        Me.Periodo.Size = New System.Drawing.Size(53, 20)
        Me.Periodo.TabIndex = 23
        Me.Periodo.Values.Text = "periodo"
        '
        'Grupo
        '
        Me.Grupo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Grupo", True))
        Me.Grupo.Location = New System.Drawing.Point(150, 246)
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Size = New System.Drawing.Size(44, 20)
        Me.Grupo.TabIndex = 22
        Me.Grupo.Values.Text = "grupo"
        '
        'Densidade
        '
        Me.Densidade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Densidade", True))
        Me.Densidade.Location = New System.Drawing.Point(150, 220)
        Me.Densidade.Name = "Densidade"
        Me.Densidade.Size = New System.Drawing.Size(67, 20)
        Me.Densidade.TabIndex = 21
        Me.Densidade.Values.Text = "densidade"
        '
        'PEbulicao
        '
        Me.PEbulicao.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Ponto de Ebulição", True))
        Me.PEbulicao.Location = New System.Drawing.Point(150, 194)
        Me.PEbulicao.Name = "PEbulicao"
        Me.PEbulicao.Size = New System.Drawing.Size(67, 20)
        Me.PEbulicao.TabIndex = 20
        Me.PEbulicao.Values.Text = "p ebulicao"
        '
        'PFusao
        '
        Me.PFusao.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Ponto de Fusão", True))
        Me.PFusao.Location = New System.Drawing.Point(150, 168)
        Me.PFusao.Name = "PFusao"
        Me.PFusao.Size = New System.Drawing.Size(51, 20)
        Me.PFusao.TabIndex = 19
        Me.PFusao.Values.Text = "p fusao"
        '
        'ElctrCamada
        '
        Me.ElctrCamada.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Electrões por Camada", True))
        Me.ElctrCamada.Location = New System.Drawing.Point(150, 142)
        Me.ElctrCamada.Name = "ElctrCamada"
        Me.ElctrCamada.Size = New System.Drawing.Size(81, 20)
        Me.ElctrCamada.TabIndex = 18
        Me.ElctrCamada.Values.Text = "elctr/camada"
        '
        'CfgElctr
        '
        Me.CfgElctr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Configuração Electrónica", True))
        Me.CfgElctr.Location = New System.Drawing.Point(150, 116)
        Me.CfgElctr.Name = "CfgElctr"
        Me.CfgElctr.Size = New System.Drawing.Size(54, 20)
        Me.CfgElctr.TabIndex = 17
        Me.CfgElctr.Values.Text = "cfg elctr"
        '
        'NMassa
        '
        Me.NMassa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Número de Massa", True))
        Me.NMassa.Location = New System.Drawing.Point(150, 90)
        Me.NMassa.Name = "NMassa"
        Me.NMassa.Size = New System.Drawing.Size(55, 20)
        Me.NMassa.TabIndex = 16
        Me.NMassa.Values.Text = "n massa"
        '
        'NAtomico
        '
        Me.NAtomico.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Número Atómico", True))
        Me.NAtomico.Location = New System.Drawing.Point(150, 64)
        Me.NAtomico.Name = "NAtomico"
        Me.NAtomico.Size = New System.Drawing.Size(65, 20)
        Me.NAtomico.TabIndex = 15
        Me.NAtomico.Values.Text = "n atomico"
        '
        'Simbolo
        '
        Me.Simbolo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Símbolo", True))
        Me.Simbolo.Location = New System.Drawing.Point(150, 38)
        Me.Simbolo.Name = "Simbolo"
        Me.Simbolo.Size = New System.Drawing.Size(54, 20)
        Me.Simbolo.TabIndex = 14
        Me.Simbolo.Values.Text = "simbolo"
        '
        'Nome
        '
        Me.Nome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Nome", True))
        Me.Nome.Location = New System.Drawing.Point(150, 12)
        Me.Nome.Name = "Nome"
        Me.Nome.Size = New System.Drawing.Size(42, 20)
        Me.Nome.TabIndex = 13
        Me.Nome.Values.Text = "nome"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(12, 324)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(43, 20)
        Me.KryptonLabel13.TabIndex = 12
        Me.KryptonLabel13.Values.Text = "Bloco:"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(12, 298)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Categoria:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(12, 272)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(56, 20)
        Me.KryptonLabel8.TabIndex = 10
        Me.KryptonLabel8.Values.Text = "Período:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(12, 246)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(45, 20)
        Me.KryptonLabel9.TabIndex = 9
        Me.KryptonLabel9.Values.Text = "Grupo"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(12, 220)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel10.TabIndex = 8
        Me.KryptonLabel10.Values.Text = "Densidade:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(12, 194)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(112, 20)
        Me.KryptonLabel11.TabIndex = 7
        Me.KryptonLabel11.Values.Text = "Ponto de Ebulição:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(12, 168)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel12.TabIndex = 6
        Me.KryptonLabel12.Values.Text = "Ponto de Fusão:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(12, 142)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(132, 20)
        Me.KryptonLabel5.TabIndex = 5
        Me.KryptonLabel5.Values.Text = "Electrões por Camada:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(12, 116)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(114, 20)
        Me.KryptonLabel6.TabIndex = 4
        Me.KryptonLabel6.Values.Text = "Config. Electrónica:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(12, 90)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "Nº de Massa:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(12, 64)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(77, 20)
        Me.KryptonLabel4.TabIndex = 2
        Me.KryptonLabel4.Values.Text = "Nº Atómico:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(12, 38)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(58, 20)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Símbolo:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Nome:"
        '
        'ElementosTableAdapter
        '
        Me.ElementosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ElementosTableAdapter = Me.ElementosTableAdapter
        Me.TableAdapterManager.UpdateOrder = TabelaPeriodica.DadosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 354)
        Me.Controls.Add(Me.KryptonPanel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ElementosBindingSource, "Nome", True))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmData"
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel.ResumeLayout(False)
        Me.KryptonPanel.PerformLayout()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElementosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DadosDataSet As TabelaPeriodica.DadosDataSet
    Friend WithEvents ElementosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElementosTableAdapter As TabelaPeriodica.DadosDataSetTableAdapters.ElementosTableAdapter
    Friend WithEvents TableAdapterManager As TabelaPeriodica.DadosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Bloco As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Categoria As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Periodo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Grupo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Densidade As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PEbulicao As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PFusao As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ElctrCamada As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CfgElctr As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NMassa As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NAtomico As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Simbolo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Nome As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pbImage As System.Windows.Forms.PictureBox
End Class
