<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabDanfeNFe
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
        Me.EmitenteNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.ItensNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CabecalhoNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusInfoProtNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.Itens_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.StatusInfoProt_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.StatusInfoProt_NFeTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.EmitenteNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItensNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabecalhoNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusInfoProtNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmitenteNFeBindingSource
        '
        Me.EmitenteNFeBindingSource.DataMember = "Emitente_NFe"
        Me.EmitenteNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItensNFeBindingSource
        '
        Me.ItensNFeBindingSource.DataMember = "Itens_NFe"
        Me.ItensNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'CabecalhoNFeBindingSource
        '
        Me.CabecalhoNFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.CabecalhoNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'StatusInfoProtNFeBindingSource
        '
        Me.StatusInfoProtNFeBindingSource.DataMember = "StatusInfoProt_NFe"
        Me.StatusInfoProtNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "Emitente"
        ReportDataSource1.Value = Me.EmitenteNFeBindingSource
        ReportDataSource2.Name = "ItensNota"
        ReportDataSource2.Value = Me.ItensNFeBindingSource
        ReportDataSource3.Name = "Cabecalho"
        ReportDataSource3.Value = Me.CabecalhoNFeBindingSource
        ReportDataSource4.Name = "Status"
        ReportDataSource4.Value = Me.StatusInfoProtNFeBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BraveRio.TabDanfeNFeReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 66)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 492)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'Itens_NFeTableAdapter
        '
        Me.Itens_NFeTableAdapter.ClearBeforeFill = True
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'StatusInfoProt_NFeTableAdapter
        '
        Me.StatusInfoProt_NFeTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Maroon
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(643, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 48)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Gravar Pdf Na Pasta Padrão e Sair"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabDanfeNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 558)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "TabDanfeNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabDanfeNFe"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.EmitenteNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItensNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabecalhoNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusInfoProtNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents EmitenteNFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents ItensNFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Itens_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter
    Friend WithEvents CabecalhoNFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cabecalho_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
    Friend WithEvents StatusInfoProtNFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusInfoProt_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.StatusInfoProt_NFeTableAdapter
    Friend WithEvents Button1 As Button
End Class
