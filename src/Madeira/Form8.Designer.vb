<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Barra1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo_de_Solicitação = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Esbeltez = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Força_Solicitante = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tensão_Solicitante = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tensão_Resistente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eq_Interação1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eq_Interação2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eq_Interação = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Verificação = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripButton1.Text = "Fechar"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripButton2.Text = "Detalhes"
        '
        'DataGridView3
        '
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Barra1, Me.Tipo_de_Solicitação, Me.Column27, Me.Column26, Me.Esbeltez, Me.Força_Solicitante, Me.Tensão_Solicitante, Me.Tensão_Resistente, Me.Eq_Interação1, Me.Eq_Interação2, Me.Eq_Interação, Me.Verificação})
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView3.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.Size = New System.Drawing.Size(784, 537)
        Me.DataGridView3.TabIndex = 3
        '
        'Barra1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Barra1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Barra1.HeaderText = "Barra"
        Me.Barra1.Name = "Barra1"
        Me.Barra1.ReadOnly = True
        Me.Barra1.Width = 45
        '
        'Tipo_de_Solicitação
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Tipo_de_Solicitação.DefaultCellStyle = DataGridViewCellStyle3
        Me.Tipo_de_Solicitação.HeaderText = "Tipo de Solicitação"
        Me.Tipo_de_Solicitação.Name = "Tipo_de_Solicitação"
        Me.Tipo_de_Solicitação.ReadOnly = True
        '
        'Column27
        '
        Me.Column27.HeaderText = "Comprimento da barra (cm)"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        '
        'Column26
        '
        Me.Column26.HeaderText = "Área (cm²)"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        '
        'Esbeltez
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Esbeltez.DefaultCellStyle = DataGridViewCellStyle4
        Me.Esbeltez.HeaderText = "Índice de Esbeltez"
        Me.Esbeltez.Name = "Esbeltez"
        Me.Esbeltez.ReadOnly = True
        '
        'Força_Solicitante
        '
        Me.Força_Solicitante.HeaderText = "Força Solicitante (kN)"
        Me.Força_Solicitante.Name = "Força_Solicitante"
        Me.Força_Solicitante.ReadOnly = True
        '
        'Tensão_Solicitante
        '
        Me.Tensão_Solicitante.HeaderText = "Tensão Solicitante (kN/cm²)"
        Me.Tensão_Solicitante.Name = "Tensão_Solicitante"
        Me.Tensão_Solicitante.ReadOnly = True
        '
        'Tensão_Resistente
        '
        Me.Tensão_Resistente.HeaderText = "Tensão Resistente (kN/cm²)"
        Me.Tensão_Resistente.Name = "Tensão_Resistente"
        Me.Tensão_Resistente.ReadOnly = True
        '
        'Eq_Interação1
        '
        Me.Eq_Interação1.HeaderText = "σNd/fd"
        Me.Eq_Interação1.Name = "Eq_Interação1"
        Me.Eq_Interação1.ReadOnly = True
        '
        'Eq_Interação2
        '
        Me.Eq_Interação2.HeaderText = "σMd/fd"
        Me.Eq_Interação2.Name = "Eq_Interação2"
        Me.Eq_Interação2.ReadOnly = True
        '
        'Eq_Interação
        '
        Me.Eq_Interação.HeaderText = "σNd/fd+σMd/fd"
        Me.Eq_Interação.Name = "Eq_Interação"
        Me.Eq_Interação.ReadOnly = True
        '
        'Verificação
        '
        Me.Verificação.HeaderText = "Verificação"
        Me.Verificação.Name = "Verificação"
        Me.Verificação.ReadOnly = True
        Me.Verificação.Width = 80
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripButton3.Text = "Ajuda"
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resultados"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Barra1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo_de_Solicitação As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Esbeltez As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Força_Solicitante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tensão_Solicitante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tensão_Resistente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eq_Interação1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eq_Interação2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eq_Interação As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Verificação As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
End Class
