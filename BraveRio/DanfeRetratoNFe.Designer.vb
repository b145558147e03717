<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DanfeRetratoNFe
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Fatura_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusInfoProt_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Itens_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.Fatura_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Fatura_NFeTableAdapter()
        Me.StatusInfoProt_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.StatusInfoProt_NFeTableAdapter()
        Me.Itens_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter()
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fatura_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusInfoProt_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cabecalho_NFeBindingSource
        '
        Me.Cabecalho_NFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.Cabecalho_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fatura_NFeBindingSource
        '
        Me.Fatura_NFeBindingSource.DataMember = "Fatura_NFe"
        Me.Fatura_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'StatusInfoProt_NFeBindingSource
        '
        Me.StatusInfoProt_NFeBindingSource.DataMember = "StatusInfoProt_NFe"
        Me.StatusInfoProt_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Itens_NFeBindingSource
        '
        Me.Itens_NFeBindingSource.DataMember = "Itens_NFe"
        Me.Itens_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Emitente_NFeBindingSource
        '
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CABECALHO"
        ReportDataSource1.Value = Me.Cabecalho_NFeBindingSource
        ReportDataSource2.Name = "FATURA"
        ReportDataSource2.Value = Me.Fatura_NFeBindingSource
        ReportDataSource3.Name = "STATUSINFOPROTOCOLO"
        ReportDataSource3.Value = Me.StatusInfoProt_NFeBindingSource
        ReportDataSource4.Name = "ITENSDANFE"
        ReportDataSource4.Value = Me.Itens_NFeBindingSource
        ReportDataSource5.Name = "EMPRESA"
        ReportDataSource5.Value = Me.Emitente_NFeBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BraveRio.DanfeRetratoNFeReportView.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(653, 618)
        Me.ReportViewer1.TabIndex = 0
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'Fatura_NFeTableAdapter
        '
        Me.Fatura_NFeTableAdapter.ClearBeforeFill = True
        '
        'StatusInfoProt_NFeTableAdapter
        '
        Me.StatusInfoProt_NFeTableAdapter.ClearBeforeFill = True
        '
        'Itens_NFeTableAdapter
        '
        Me.Itens_NFeTableAdapter.ClearBeforeFill = True
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'DanfeRetratoNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 618)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "DanfeRetratoNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DanfeRetratoNFe"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fatura_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusInfoProt_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cabecalho_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Fatura_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusInfoProt_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Itens_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cabecalho_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
    Friend WithEvents Fatura_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Fatura_NFeTableAdapter
    Friend WithEvents StatusInfoProt_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.StatusInfoProt_NFeTableAdapter
    Friend WithEvents Itens_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
End Class
