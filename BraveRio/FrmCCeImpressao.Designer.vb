<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmCCeImpressao
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.CCe_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CCe_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.CCe_NFeTableAdapter()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCe_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "CCeNFe"
        ReportDataSource4.Value = Me.CCe_NFeBindingSource
        ReportDataSource5.Name = "EmitenteNFe"
        ReportDataSource5.Value = Me.Emitente_NFeBindingSource
        ReportDataSource6.Name = "CabNFe"
        ReportDataSource6.Value = Me.Cabecalho_NFeBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BraveRio.FrmCCeImpressaoMontagem.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(758, 485)
        Me.ReportViewer1.TabIndex = 1
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CCe_NFeBindingSource
        '
        Me.CCe_NFeBindingSource.DataMember = "CCe_NFe"
        Me.CCe_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'CCe_NFeTableAdapter
        '
        Me.CCe_NFeTableAdapter.ClearBeforeFill = True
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
        'Cabecalho_NFeBindingSource
        '
        Me.Cabecalho_NFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.Cabecalho_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'FrmCCeImpressao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 485)
        Me.Controls.Add(Me.ReportViewer1)
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Name = "FrmCCeImpressao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmCCeImpressao"
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCe_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CCe_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cabecalho_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CCe_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.CCe_NFeTableAdapter
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents Cabecalho_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
End Class
