<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Tipos_de_Madeira_NBR_7190DataSet = New Madeira.Tipos_de_Madeira_NBR_7190DataSet()
        Me.TiposdeMadeiraNBR7190DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Tipos_de_Madeira_NBR_7190DataSet1 = New Madeira.Tipos_de_Madeira_NBR_7190DataSet()
        Me.DicotiledôneasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DicotiledôneasTableAdapter = New Madeira.Tipos_de_Madeira_NBR_7190DataSetTableAdapters.DicotiledôneasTableAdapter()
        Me.NomeComumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeCientificoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoEspecificoAparenteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fc0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ft0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ft90DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ec0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        CType(Me.Tipos_de_Madeira_NBR_7190DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposdeMadeiraNBR7190DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipos_de_Madeira_NBR_7190DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DicotiledôneasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tipos_de_Madeira_NBR_7190DataSet
        '
        Me.Tipos_de_Madeira_NBR_7190DataSet.DataSetName = "Tipos_de_Madeira_NBR_7190DataSet"
        Me.Tipos_de_Madeira_NBR_7190DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TiposdeMadeiraNBR7190DataSetBindingSource
        '
        Me.TiposdeMadeiraNBR7190DataSetBindingSource.DataSource = Me.Tipos_de_Madeira_NBR_7190DataSet
        Me.TiposdeMadeiraNBR7190DataSetBindingSource.Position = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeComumDataGridViewTextBoxColumn, Me.NomeCientificoDataGridViewTextBoxColumn, Me.PesoEspecificoAparenteDataGridViewTextBoxColumn, Me.Fc0DataGridViewTextBoxColumn, Me.Ft0DataGridViewTextBoxColumn, Me.Ft90DataGridViewTextBoxColumn, Me.FvDataGridViewTextBoxColumn, Me.Ec0DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DicotiledôneasBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(784, 537)
        Me.DataGridView1.TabIndex = 0
        '
        'Tipos_de_Madeira_NBR_7190DataSet1
        '
        Me.Tipos_de_Madeira_NBR_7190DataSet1.DataSetName = "Tipos_de_Madeira_NBR_7190DataSet1"
        Me.Tipos_de_Madeira_NBR_7190DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DicotiledôneasBindingSource
        '
        Me.DicotiledôneasBindingSource.DataMember = "Dicotiledôneas"
        Me.DicotiledôneasBindingSource.DataSource = Me.Tipos_de_Madeira_NBR_7190DataSet1
        '
        'DicotiledôneasTableAdapter
        '
        Me.DicotiledôneasTableAdapter.ClearBeforeFill = True
        '
        'NomeComumDataGridViewTextBoxColumn
        '
        Me.NomeComumDataGridViewTextBoxColumn.DataPropertyName = "Nome Comum"
        Me.NomeComumDataGridViewTextBoxColumn.HeaderText = "Nome Comum"
        Me.NomeComumDataGridViewTextBoxColumn.Name = "NomeComumDataGridViewTextBoxColumn"
        Me.NomeComumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomeCientificoDataGridViewTextBoxColumn
        '
        Me.NomeCientificoDataGridViewTextBoxColumn.DataPropertyName = "Nome Cientifico"
        Me.NomeCientificoDataGridViewTextBoxColumn.HeaderText = "Nome Cientifico"
        Me.NomeCientificoDataGridViewTextBoxColumn.Name = "NomeCientificoDataGridViewTextBoxColumn"
        Me.NomeCientificoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PesoEspecificoAparenteDataGridViewTextBoxColumn
        '
        Me.PesoEspecificoAparenteDataGridViewTextBoxColumn.DataPropertyName = "Peso Especifico Aparente"
        Me.PesoEspecificoAparenteDataGridViewTextBoxColumn.HeaderText = "Peso Especifico Aparente"
        Me.PesoEspecificoAparenteDataGridViewTextBoxColumn.Name = "PesoEspecificoAparenteDataGridViewTextBoxColumn"
        Me.PesoEspecificoAparenteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Fc0DataGridViewTextBoxColumn
        '
        Me.Fc0DataGridViewTextBoxColumn.DataPropertyName = "fc0"
        Me.Fc0DataGridViewTextBoxColumn.HeaderText = "fc0 (MPa)"
        Me.Fc0DataGridViewTextBoxColumn.Name = "Fc0DataGridViewTextBoxColumn"
        Me.Fc0DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Ft0DataGridViewTextBoxColumn
        '
        Me.Ft0DataGridViewTextBoxColumn.DataPropertyName = "ft0"
        Me.Ft0DataGridViewTextBoxColumn.HeaderText = "ft0 (MPa)"
        Me.Ft0DataGridViewTextBoxColumn.Name = "Ft0DataGridViewTextBoxColumn"
        Me.Ft0DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Ft90DataGridViewTextBoxColumn
        '
        Me.Ft90DataGridViewTextBoxColumn.DataPropertyName = "ft90"
        Me.Ft90DataGridViewTextBoxColumn.HeaderText = "ft90 (MPa)"
        Me.Ft90DataGridViewTextBoxColumn.Name = "Ft90DataGridViewTextBoxColumn"
        Me.Ft90DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FvDataGridViewTextBoxColumn
        '
        Me.FvDataGridViewTextBoxColumn.DataPropertyName = "fv"
        Me.FvDataGridViewTextBoxColumn.HeaderText = "fv (MPa)"
        Me.FvDataGridViewTextBoxColumn.Name = "FvDataGridViewTextBoxColumn"
        Me.FvDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Ec0DataGridViewTextBoxColumn
        '
        Me.Ec0DataGridViewTextBoxColumn.DataPropertyName = "Ec0"
        Me.Ec0DataGridViewTextBoxColumn.HeaderText = "Ec0 (MPa)"
        Me.Ec0DataGridViewTextBoxColumn.Name = "Ec0DataGridViewTextBoxColumn"
        Me.Ec0DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripButton1.Text = "Confirmar"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton2.Text = "Cancelar"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Location = New System.Drawing.Point(450, 100)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Espécies de Madeira"
        CType(Me.Tipos_de_Madeira_NBR_7190DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposdeMadeiraNBR7190DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipos_de_Madeira_NBR_7190DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DicotiledôneasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TiposdeMadeiraNBR7190DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipos_de_Madeira_NBR_7190DataSet As Madeira.Tipos_de_Madeira_NBR_7190DataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Tipos_de_Madeira_NBR_7190DataSet1 As Madeira.Tipos_de_Madeira_NBR_7190DataSet
    Friend WithEvents DicotiledôneasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DicotiledôneasTableAdapter As Madeira.Tipos_de_Madeira_NBR_7190DataSetTableAdapters.DicotiledôneasTableAdapter
    Friend WithEvents NomeComumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeCientificoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesoEspecificoAparenteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fc0DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ft0DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ft90DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ec0DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
