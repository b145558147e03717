<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmOpcoesTipoNota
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BtnNotaSaida1 = New System.Windows.Forms.Button()
        Me.BtnNotaSaida2 = New System.Windows.Forms.Button()
        Me.BtnNotaDevolucao1 = New System.Windows.Forms.Button()
        Me.BtnNotaDevolucao2 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnNotaEntrada1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonRemessForaEstado = New System.Windows.Forms.Button()
        Me.ButtonRemesDentroEstado = New System.Windows.Forms.Button()
        Me.ButtonEntrada = New System.Windows.Forms.Button()
        Me.ButtonRetornoNotaForaestado = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2VendaMadeiraForaEstado = New System.Windows.Forms.Button()
        Me.ButtonSimplesRemessaForaUF = New System.Windows.Forms.Button()
        Me.ButtonSimplesRemessaDentroUF = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxNumero = New System.Windows.Forms.TextBox()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnNotaSaida1
        '
        Me.BtnNotaSaida1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnNotaSaida1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNotaSaida1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaSaida1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNotaSaida1.ForeColor = System.Drawing.Color.White
        Me.BtnNotaSaida1.Location = New System.Drawing.Point(12, 22)
        Me.BtnNotaSaida1.Name = "BtnNotaSaida1"
        Me.BtnNotaSaida1.Size = New System.Drawing.Size(403, 54)
        Me.BtnNotaSaida1.TabIndex = 0
        Me.BtnNotaSaida1.Text = "&Nota de Saída Normal p/ dentro do Estado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modelo " &
    "Padrão NFe"
        Me.BtnNotaSaida1.UseVisualStyleBackColor = False
        '
        'BtnNotaSaida2
        '
        Me.BtnNotaSaida2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnNotaSaida2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNotaSaida2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaSaida2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNotaSaida2.Location = New System.Drawing.Point(421, 22)
        Me.BtnNotaSaida2.Name = "BtnNotaSaida2"
        Me.BtnNotaSaida2.Size = New System.Drawing.Size(324, 54)
        Me.BtnNotaSaida2.TabIndex = 1
        Me.BtnNotaSaida2.Text = "&Nota de Saída Normal p/ fora do Estado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mod" &
    "elo Padrão NFe"
        Me.BtnNotaSaida2.UseVisualStyleBackColor = False
        '
        'BtnNotaDevolucao1
        '
        Me.BtnNotaDevolucao1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNotaDevolucao1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaDevolucao1.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNotaDevolucao1.Location = New System.Drawing.Point(12, 82)
        Me.BtnNotaDevolucao1.Name = "BtnNotaDevolucao1"
        Me.BtnNotaDevolucao1.Size = New System.Drawing.Size(403, 39)
        Me.BtnNotaDevolucao1.TabIndex = 2
        Me.BtnNotaDevolucao1.Text = "&Nota de Devolução p/ dentro do Estado."
        Me.BtnNotaDevolucao1.UseVisualStyleBackColor = True
        '
        'BtnNotaDevolucao2
        '
        Me.BtnNotaDevolucao2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNotaDevolucao2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaDevolucao2.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNotaDevolucao2.Location = New System.Drawing.Point(421, 82)
        Me.BtnNotaDevolucao2.Name = "BtnNotaDevolucao2"
        Me.BtnNotaDevolucao2.Size = New System.Drawing.Size(324, 39)
        Me.BtnNotaDevolucao2.TabIndex = 3
        Me.BtnNotaDevolucao2.Text = "&Nota de Devolução p/ fora do Estado."
        Me.BtnNotaDevolucao2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(758, 61)
        Me.Panel4.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(177, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Tipo de &Nota"
        '
        'BtnNotaEntrada1
        '
        Me.BtnNotaEntrada1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNotaEntrada1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaEntrada1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNotaEntrada1.Location = New System.Drawing.Point(13, 210)
        Me.BtnNotaEntrada1.Name = "BtnNotaEntrada1"
        Me.BtnNotaEntrada1.Size = New System.Drawing.Size(403, 60)
        Me.BtnNotaEntrada1.TabIndex = 12
        Me.BtnNotaEntrada1.Text = "&Nota de entrada normal," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retornando a nota de " &
    "saída que não pode ser mais cancelada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dentro do" &
    " Estado"
        Me.BtnNotaEntrada1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonRemessForaEstado)
        Me.GroupBox1.Controls.Add(Me.ButtonRemesDentroEstado)
        Me.GroupBox1.Controls.Add(Me.ButtonEntrada)
        Me.GroupBox1.Controls.Add(Me.ButtonRetornoNotaForaestado)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2VendaMadeiraForaEstado)
        Me.GroupBox1.Controls.Add(Me.ButtonSimplesRemessaForaUF)
        Me.GroupBox1.Controls.Add(Me.ButtonSimplesRemessaDentroUF)
        Me.GroupBox1.Controls.Add(Me.BtnCancelar)
        Me.GroupBox1.Controls.Add(Me.BtnNotaEntrada1)
        Me.GroupBox1.Controls.Add(Me.BtnNotaSaida2)
        Me.GroupBox1.Controls.Add(Me.BtnNotaSaida1)
        Me.GroupBox1.Controls.Add(Me.BtnNotaDevolucao2)
        Me.GroupBox1.Controls.Add(Me.BtnNotaDevolucao1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(3, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(755, 415)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Tipos de Nota"
        '
        'ButtonRemessForaEstado
        '
        Me.ButtonRemessForaEstado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRemessForaEstado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRemessForaEstado.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemessForaEstado.ForeColor = System.Drawing.Color.Green
        Me.ButtonRemessForaEstado.Location = New System.Drawing.Point(422, 278)
        Me.ButtonRemessForaEstado.Name = "ButtonRemessForaEstado"
        Me.ButtonRemessForaEstado.Size = New System.Drawing.Size(324, 58)
        Me.ButtonRemessForaEstado.TabIndex = 21
        Me.ButtonRemessForaEstado.Text = "&Remessa P/ Beneficiamento fora do Estado"
        Me.ButtonRemessForaEstado.UseVisualStyleBackColor = True
        '
        'ButtonRemesDentroEstado
        '
        Me.ButtonRemesDentroEstado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRemesDentroEstado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRemesDentroEstado.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemesDentroEstado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonRemesDentroEstado.Location = New System.Drawing.Point(13, 278)
        Me.ButtonRemesDentroEstado.Name = "ButtonRemesDentroEstado"
        Me.ButtonRemesDentroEstado.Size = New System.Drawing.Size(403, 58)
        Me.ButtonRemesDentroEstado.TabIndex = 20
        Me.ButtonRemesDentroEstado.Text = "&Remessa P/ Beneficiamento Dentro do Estado"
        Me.ButtonRemesDentroEstado.UseVisualStyleBackColor = True
        '
        'ButtonEntrada
        '
        Me.ButtonEntrada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEntrada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEntrada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEntrada.Location = New System.Drawing.Point(13, 341)
        Me.ButtonEntrada.Name = "ButtonEntrada"
        Me.ButtonEntrada.Size = New System.Drawing.Size(402, 60)
        Me.ButtonEntrada.TabIndex = 19
        Me.ButtonEntrada.Text = "&Nota de entrada / Compra para Revenda"
        Me.ButtonEntrada.UseVisualStyleBackColor = True
        '
        'ButtonRetornoNotaForaestado
        '
        Me.ButtonRetornoNotaForaestado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRetornoNotaForaestado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRetornoNotaForaestado.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.ButtonRetornoNotaForaestado.Location = New System.Drawing.Point(422, 210)
        Me.ButtonRetornoNotaForaestado.Name = "ButtonRetornoNotaForaestado"
        Me.ButtonRetornoNotaForaestado.Size = New System.Drawing.Size(324, 60)
        Me.ButtonRetornoNotaForaestado.TabIndex = 18
        Me.ButtonRetornoNotaForaestado.Text = "&Nota de entrada normal," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retornando a nota de " &
    "saída que não pode ser mais cancelada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fora Do Estado"
        Me.ButtonRetornoNotaForaestado.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 169)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(403, 35)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "&Nota de Saida Madeira Dentro do Estado"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2VendaMadeiraForaEstado
        '
        Me.Button2VendaMadeiraForaEstado.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2VendaMadeiraForaEstado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2VendaMadeiraForaEstado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2VendaMadeiraForaEstado.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2VendaMadeiraForaEstado.ForeColor = System.Drawing.Color.White
        Me.Button2VendaMadeiraForaEstado.Location = New System.Drawing.Point(421, 169)
        Me.Button2VendaMadeiraForaEstado.Name = "Button2VendaMadeiraForaEstado"
        Me.Button2VendaMadeiraForaEstado.Size = New System.Drawing.Size(324, 35)
        Me.Button2VendaMadeiraForaEstado.TabIndex = 16
        Me.Button2VendaMadeiraForaEstado.Text = "&Nota de Saida Madeira fora do Estado"
        Me.Button2VendaMadeiraForaEstado.UseVisualStyleBackColor = False
        '
        'ButtonSimplesRemessaForaUF
        '
        Me.ButtonSimplesRemessaForaUF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSimplesRemessaForaUF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSimplesRemessaForaUF.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSimplesRemessaForaUF.Location = New System.Drawing.Point(421, 127)
        Me.ButtonSimplesRemessaForaUF.Name = "ButtonSimplesRemessaForaUF"
        Me.ButtonSimplesRemessaForaUF.Size = New System.Drawing.Size(323, 36)
        Me.ButtonSimplesRemessaForaUF.TabIndex = 15
        Me.ButtonSimplesRemessaForaUF.Text = "&Simples Remessa Fora do Estado GÁS"
        Me.ButtonSimplesRemessaForaUF.UseVisualStyleBackColor = True
        '
        'ButtonSimplesRemessaDentroUF
        '
        Me.ButtonSimplesRemessaDentroUF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSimplesRemessaDentroUF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSimplesRemessaDentroUF.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSimplesRemessaDentroUF.Location = New System.Drawing.Point(12, 127)
        Me.ButtonSimplesRemessaDentroUF.Name = "ButtonSimplesRemessaDentroUF"
        Me.ButtonSimplesRemessaDentroUF.Size = New System.Drawing.Size(403, 36)
        Me.ButtonSimplesRemessaDentroUF.TabIndex = 14
        Me.ButtonSimplesRemessaDentroUF.Text = "&Simples Remessa Dentro  do Estado GÁS"
        Me.ButtonSimplesRemessaDentroUF.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Location = New System.Drawing.Point(422, 342)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(324, 59)
        Me.BtnCancelar.TabIndex = 13
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 525)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(758, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(322, 490)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(345, 23)
        Me.TextBox1.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(205, 494)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "&Chave NFe Origem"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(673, 487)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 29)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "&Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 494)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "&Número"
        '
        'TextBoxNumero
        '
        Me.TextBoxNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumero.Location = New System.Drawing.Point(71, 491)
        Me.TextBoxNumero.Name = "TextBoxNumero"
        Me.TextBoxNumero.Size = New System.Drawing.Size(66, 23)
        Me.TextBoxNumero.TabIndex = 20
        '
        'FrmOpcoesTipoNota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(758, 547)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxNumero)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KeyPreview = True
        Me.Name = "FrmOpcoesTipoNota"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmOpcoesTipoNota"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnNotaSaida1 As Button
    Friend WithEvents BtnNotaSaida2 As Button
    Friend WithEvents BtnNotaDevolucao1 As Button
    Friend WithEvents BtnNotaDevolucao2 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnNotaEntrada1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxNumero As TextBox
    Friend WithEvents ButtonSimplesRemessaForaUF As Button
    Friend WithEvents ButtonSimplesRemessaDentroUF As Button
    Friend WithEvents Button2VendaMadeiraForaEstado As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents ButtonRetornoNotaForaestado As Button
    Friend WithEvents ButtonEntrada As Button
    Friend WithEvents ButtonRemesDentroEstado As Button
    Friend WithEvents ButtonRemessForaEstado As Button
End Class
