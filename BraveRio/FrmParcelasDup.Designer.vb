<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmParcelasDup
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QtdParcComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ValorParcTextBox = New System.Windows.Forms.TextBox()
        Me.BtnGerar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Quantidade de parcelas:"
        '
        'QtdParcComboBox
        '
        Me.QtdParcComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.QtdParcComboBox.Location = New System.Drawing.Point(148, 12)
        Me.QtdParcComboBox.Name = "QtdParcComboBox"
        Me.QtdParcComboBox.Size = New System.Drawing.Size(120, 21)
        Me.QtdParcComboBox.TabIndex = 1
        Me.QtdParcComboBox.Text = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Valor da parcela:"
        '
        'ValorParcTextBox
        '
        Me.ValorParcTextBox.Location = New System.Drawing.Point(148, 41)
        Me.ValorParcTextBox.Name = "ValorParcTextBox"
        Me.ValorParcTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ValorParcTextBox.TabIndex = 3
        '
        'BtnGerar
        '
        Me.BtnGerar.Location = New System.Drawing.Point(67, 74)
        Me.BtnGerar.Name = "BtnGerar"
        Me.BtnGerar.Size = New System.Drawing.Size(100, 23)
        Me.BtnGerar.TabIndex = 4
        Me.BtnGerar.Text = "Gerar Parcelas"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(173, 74)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(95, 23)
        Me.BtnCancelar.TabIndex = 5
        Me.BtnCancelar.Text = "Cancelar"
        '
        'FrmParcelasDup
        '
        Me.AcceptButton = Me.BtnGerar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(284, 109)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnGerar)
        Me.Controls.Add(Me.ValorParcTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.QtdParcComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmParcelasDup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Parcelas das Duplicatas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents QtdParcComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ValorParcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnGerar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
End Class
