' Stand-in for the ConsultaCNPJ library: the designer part of the CNPJ lookup form (see frmConsultaCNPJ.vb).

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaCNPJ
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelAviso = New System.Windows.Forms.Label()
        Me.LabelCNPJ = New System.Windows.Forms.Label()
        Me.MaskedTextBoxCNPJ = New System.Windows.Forms.MaskedTextBox()
        Me.LabelRazaoSocial = New System.Windows.Forms.Label()
        Me.TextBoxRazaoSocial = New System.Windows.Forms.TextBox()
        Me.LabelNomeFantasia = New System.Windows.Forms.Label()
        Me.TextBoxNomeFantasia = New System.Windows.Forms.TextBox()
        Me.LabelEndereco = New System.Windows.Forms.Label()
        Me.TextBoxEndereco = New System.Windows.Forms.TextBox()
        Me.LabelMunicipio = New System.Windows.Forms.Label()
        Me.TextBoxMunicipio = New System.Windows.Forms.TextBox()
        Me.LabelUF = New System.Windows.Forms.Label()
        Me.TextBoxUF = New System.Windows.Forms.TextBox()
        Me.LabelSituacao = New System.Windows.Forms.Label()
        Me.TextBoxSituacao = New System.Windows.Forms.TextBox()
        Me.ButtonConsultar = New System.Windows.Forms.Button()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelCNPJ
        '
        Me.LabelCNPJ.AutoSize = True
        Me.LabelCNPJ.Location = New System.Drawing.Point(12, 15)
        Me.LabelCNPJ.Name = "LabelCNPJ"
        Me.LabelCNPJ.TabIndex = 0
        Me.LabelCNPJ.Text = "CNPJ:"
        '
        'MaskedTextBoxCNPJ
        '
        Me.MaskedTextBoxCNPJ.Location = New System.Drawing.Point(130, 12)
        Me.MaskedTextBoxCNPJ.Mask = "00.000.000/0000-00"
        Me.MaskedTextBoxCNPJ.Name = "MaskedTextBoxCNPJ"
        Me.MaskedTextBoxCNPJ.Size = New System.Drawing.Size(140, 20)
        Me.MaskedTextBoxCNPJ.TabIndex = 1
        '
        'ButtonConsultar
        '
        Me.ButtonConsultar.Location = New System.Drawing.Point(280, 10)
        Me.ButtonConsultar.Name = "ButtonConsultar"
        Me.ButtonConsultar.Size = New System.Drawing.Size(90, 23)
        Me.ButtonConsultar.TabIndex = 2
        Me.ButtonConsultar.Text = "Consultar"
        Me.ButtonConsultar.UseVisualStyleBackColor = True
        '
        'LabelRazaoSocial
        '
        Me.LabelRazaoSocial.AutoSize = True
        Me.LabelRazaoSocial.Location = New System.Drawing.Point(12, 43)
        Me.LabelRazaoSocial.Name = "LabelRazaoSocial"
        Me.LabelRazaoSocial.TabIndex = 3
        Me.LabelRazaoSocial.Text = "Razão social:"
        '
        'TextBoxRazaoSocial
        '
        Me.TextBoxRazaoSocial.Location = New System.Drawing.Point(130, 40)
        Me.TextBoxRazaoSocial.ReadOnly = True
        Me.TextBoxRazaoSocial.Name = "TextBoxRazaoSocial"
        Me.TextBoxRazaoSocial.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxRazaoSocial.TabIndex = 4
        '
        'LabelNomeFantasia
        '
        Me.LabelNomeFantasia.AutoSize = True
        Me.LabelNomeFantasia.Location = New System.Drawing.Point(12, 71)
        Me.LabelNomeFantasia.Name = "LabelNomeFantasia"
        Me.LabelNomeFantasia.TabIndex = 5
        Me.LabelNomeFantasia.Text = "Nome fantasia:"
        '
        'TextBoxNomeFantasia
        '
        Me.TextBoxNomeFantasia.Location = New System.Drawing.Point(130, 68)
        Me.TextBoxNomeFantasia.ReadOnly = True
        Me.TextBoxNomeFantasia.Name = "TextBoxNomeFantasia"
        Me.TextBoxNomeFantasia.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxNomeFantasia.TabIndex = 6
        '
        'LabelEndereco
        '
        Me.LabelEndereco.AutoSize = True
        Me.LabelEndereco.Location = New System.Drawing.Point(12, 99)
        Me.LabelEndereco.Name = "LabelEndereco"
        Me.LabelEndereco.TabIndex = 7
        Me.LabelEndereco.Text = "Endereço:"
        '
        'TextBoxEndereco
        '
        Me.TextBoxEndereco.Location = New System.Drawing.Point(130, 96)
        Me.TextBoxEndereco.ReadOnly = True
        Me.TextBoxEndereco.Name = "TextBoxEndereco"
        Me.TextBoxEndereco.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxEndereco.TabIndex = 8
        '
        'LabelMunicipio
        '
        Me.LabelMunicipio.AutoSize = True
        Me.LabelMunicipio.Location = New System.Drawing.Point(12, 127)
        Me.LabelMunicipio.Name = "LabelMunicipio"
        Me.LabelMunicipio.TabIndex = 9
        Me.LabelMunicipio.Text = "Município:"
        '
        'TextBoxMunicipio
        '
        Me.TextBoxMunicipio.Location = New System.Drawing.Point(130, 124)
        Me.TextBoxMunicipio.ReadOnly = True
        Me.TextBoxMunicipio.Name = "TextBoxMunicipio"
        Me.TextBoxMunicipio.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxMunicipio.TabIndex = 10
        '
        'LabelUF
        '
        Me.LabelUF.AutoSize = True
        Me.LabelUF.Location = New System.Drawing.Point(12, 155)
        Me.LabelUF.Name = "LabelUF"
        Me.LabelUF.TabIndex = 11
        Me.LabelUF.Text = "UF:"
        '
        'TextBoxUF
        '
        Me.TextBoxUF.Location = New System.Drawing.Point(130, 152)
        Me.TextBoxUF.ReadOnly = True
        Me.TextBoxUF.Name = "TextBoxUF"
        Me.TextBoxUF.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxUF.TabIndex = 12
        '
        'LabelSituacao
        '
        Me.LabelSituacao.AutoSize = True
        Me.LabelSituacao.Location = New System.Drawing.Point(12, 183)
        Me.LabelSituacao.Name = "LabelSituacao"
        Me.LabelSituacao.TabIndex = 13
        Me.LabelSituacao.Text = "Situação cadastral:"
        '
        'TextBoxSituacao
        '
        Me.TextBoxSituacao.Location = New System.Drawing.Point(130, 180)
        Me.TextBoxSituacao.ReadOnly = True
        Me.TextBoxSituacao.Name = "TextBoxSituacao"
        Me.TextBoxSituacao.Size = New System.Drawing.Size(340, 20)
        Me.TextBoxSituacao.TabIndex = 14
        '
        'LabelAviso
        '
        Me.LabelAviso.AutoSize = True
        Me.LabelAviso.Location = New System.Drawing.Point(12, 211)
        Me.LabelAviso.Name = "LabelAviso"
        Me.LabelAviso.TabIndex = 15
        Me.LabelAviso.Text = ""
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Location = New System.Drawing.Point(380, 232)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(90, 23)
        Me.ButtonFechar.TabIndex = 16
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'frmConsultaCNPJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFechar
        Me.ClientSize = New System.Drawing.Size(484, 266)
        Me.Controls.Add(Me.LabelAviso)
        Me.Controls.Add(Me.LabelCNPJ)
        Me.Controls.Add(Me.MaskedTextBoxCNPJ)
        Me.Controls.Add(Me.LabelRazaoSocial)
        Me.Controls.Add(Me.TextBoxRazaoSocial)
        Me.Controls.Add(Me.LabelNomeFantasia)
        Me.Controls.Add(Me.TextBoxNomeFantasia)
        Me.Controls.Add(Me.LabelEndereco)
        Me.Controls.Add(Me.TextBoxEndereco)
        Me.Controls.Add(Me.LabelMunicipio)
        Me.Controls.Add(Me.TextBoxMunicipio)
        Me.Controls.Add(Me.LabelUF)
        Me.Controls.Add(Me.TextBoxUF)
        Me.Controls.Add(Me.LabelSituacao)
        Me.Controls.Add(Me.TextBoxSituacao)
        Me.Controls.Add(Me.ButtonConsultar)
        Me.Controls.Add(Me.ButtonFechar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConsultaCNPJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consulta CNPJ - Receita Federal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelAviso As System.Windows.Forms.Label
    Friend WithEvents LabelCNPJ As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBoxCNPJ As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LabelRazaoSocial As System.Windows.Forms.Label
    Friend WithEvents TextBoxRazaoSocial As System.Windows.Forms.TextBox
    Friend WithEvents LabelNomeFantasia As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomeFantasia As System.Windows.Forms.TextBox
    Friend WithEvents LabelEndereco As System.Windows.Forms.Label
    Friend WithEvents TextBoxEndereco As System.Windows.Forms.TextBox
    Friend WithEvents LabelMunicipio As System.Windows.Forms.Label
    Friend WithEvents TextBoxMunicipio As System.Windows.Forms.TextBox
    Friend WithEvents LabelUF As System.Windows.Forms.Label
    Friend WithEvents TextBoxUF As System.Windows.Forms.TextBox
    Friend WithEvents LabelSituacao As System.Windows.Forms.Label
    Friend WithEvents TextBoxSituacao As System.Windows.Forms.TextBox
    Friend WithEvents ButtonConsultar As System.Windows.Forms.Button
    Friend WithEvents ButtonFechar As System.Windows.Forms.Button
End Class
