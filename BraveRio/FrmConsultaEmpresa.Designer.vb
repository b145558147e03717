<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmConsultaEmpresa
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.Emitente_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSelecionar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Emitente_NFeBindingSource
        '
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'Emitente_NFeDataGridView
        '
        Me.Emitente_NFeDataGridView.AllowUserToAddRows = False
        Me.Emitente_NFeDataGridView.AllowUserToDeleteRows = False
        Me.Emitente_NFeDataGridView.AutoGenerateColumns = False
        Me.Emitente_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Emitente_NFeDataGridView.DataSource = Me.Emitente_NFeBindingSource
        Me.Emitente_NFeDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.Emitente_NFeDataGridView.Name = "Emitente_NFeDataGridView"
        Me.Emitente_NFeDataGridView.ReadOnly = True
        Me.Emitente_NFeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Emitente_NFeDataGridView.Size = New System.Drawing.Size(560, 250)
        Me.Emitente_NFeDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleEmitente"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CnpjEmitente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeEmitente"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "FantasiaEmitente"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fantasia"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'BtnSelecionar
        '
        Me.BtnSelecionar.Location = New System.Drawing.Point(386, 270)
        Me.BtnSelecionar.Name = "BtnSelecionar"
        Me.BtnSelecionar.Size = New System.Drawing.Size(90, 23)
        Me.BtnSelecionar.TabIndex = 1
        Me.BtnSelecionar.Text = "Selecionar"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(482, 270)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(90, 23)
        Me.BtnCancelar.TabIndex = 2
        Me.BtnCancelar.Text = "Cancelar"
        '
        'FrmConsultaEmpresa
        '
        Me.AcceptButton = Me.BtnSelecionar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(584, 305)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnSelecionar)
        Me.Controls.Add(Me.Emitente_NFeDataGridView)
        Me.Name = "FrmConsultaEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Escolher Empresa"
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents Emitente_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSelecionar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
End Class
