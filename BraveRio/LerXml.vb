' Loads the NFe XML for the note open in FrmNotaFiscal from a folder under the working directory,
' spreads its sections over a set of grids, and writes per-item values into rows of the Xml_NFe
' table through bound text boxes. Two readers walk the same tree. PRealizaLeituraXML starts a new
' table row for each vProd and each vICMS, while PRealizaLeituraXML2 starts one row per item at
' its CFOP and fills the rest of that row from the item's tax groups. Both clear the table and the
' grids first, reset the binding, then call SomarNFe and SomarVicmsNFe, which total two grid
' columns into labels and into the Soma and Vicms fields. Button5 and AlteraValorNFeXml compare
' those label totals with the FrmNotaFiscal header fields or copy them there, and SalvarXml writes
' the table back through the TableAdapterManager.
Imports MetroFramework
Imports System.Xml
''' <summary>
''' The form reads the note id, the emitter control value and the header totals from the default
''' instance of FrmNotaFiscal. Those fields must be filled on that instance before a button here is
''' used, and a separately created FrmNotaFiscal is never seen.
''' </summary>
Public Class LerXml

    ''' <summary>
    ''' Running total of grid column 3, set only by SomarNFe. The string initializer is converted
    ''' implicitly to 0.0.
    ''' </summary>
    Dim Soma As Double = "0"
    ''' <summary>
    ''' Running total of grid column 11, set only by SomarVicmsNFe and shown in LabelICMS.
    ''' </summary>
    Dim Vicms As Double = "0"
    ''' <summary>
    ''' For each vProd under det/prod and each vICMS directly under det/ICMS, this adds a separate
    ''' Xml_NFe row. So an item's value and its ICMS end up on two rows, each with the other field
    ''' left empty. The column sums still come out right, because empty cells count as 0 in the
    ''' summing methods.
    ''' </summary>
    Public Sub PRealizaLeituraXML()
        ' The masked box's Text is used as it stands as a folder name, so whatever the box's text
        ' format yields becomes part of the path.
        Dim CnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text

        ' This is the process's current directory at call time, which is not necessarily the
        ' executable's folder.
        Dim Diretorio As String = System.IO.Directory.GetCurrentDirectory()


        Dim Processar_xml As String = Diretorio & "\" & CnpjEmitente & "\"
        ' With current directory C:\App, CNPJ text 123 and note id 45, this gives C:\App\123\Xml\3
        ' - Gerados Assinados e Validados\45\LineAss.xml.
        Dim ArquivoALer As String = Processar_xml & "Xml\" & "3 - Gerados Assinados e Validados\" & FrmNotaFiscal.IdNFeCabTextBox.Text & "\LineAss.xml"
        Dim xmlDoc As New Xml.XmlDocument()
        ' With no resolver, loading fetches no external DTD or entity that the file references.
        xmlDoc.XmlResolver = Nothing

        ' A missing or malformed file throws here, before any grid or table is cleared, so the
        ' previous read stays on screen.
        xmlDoc.Load(ArquivoALer)

        ' The NFe elements are scanned wherever they stand: the signed file's root itself, or the
        ' child of an nfeProc.
        Dim elemList As XmlNodeList = xmlDoc.GetElementsByTagName("NFe")
        ' The loop variables are typed XmlElement, so each child node visited below has to be an
        ' element. A comment or text node among them would stop the read with a cast error, while
        ' ignorable whitespace is not kept by a default XmlDocument and adds no nodes.
        Dim elem As XmlElement, elem2 As XmlElement, elem3 As XmlElement, elem4 As XmlElement, elem5 As XmlElement, elem6 As XmlElement, elem7 As XmlElement
        ' The grids and the Xml_NFe rows are cleared so a second read does not add up again.
        Me.DadosNFeDataSet.Xml_NFe.Clear()
        Me.dgvCobrancas.Rows.Clear()
        Me.dgvDadosAdicionais.Rows.Clear()
        Me.dgvDadosDoDestinatario.Rows.Clear()
        Me.dgvDadosDoEmitente.Rows.Clear()
        Me.dgvEntrega.Rows.Clear()
        Me.dgvIdentificacaoNFE.Rows.Clear()
        Me.dgvTotal.Rows.Clear()
        Me.dgvTransportadora.Rows.Clear()
        Me.dgvProdutos.Rows.Clear()

        Dim lorvetraNFeXml As String = ""

        ' A successful Load always leaves a root element, so this test passes whenever execution
        ' gets here.
        If Len(xmlDoc.OuterXml) > 0 Then

            For Each elem In elemList

                If elem.Name = "NFe" Then


                    ' Iterating an element enumerates its direct child nodes in document order, so
                    ' every grid below fills in the order the file lists the fields.
                    For Each elem2 In elem

                        If elem2.Name = "infNFe" Then


                            For Each elem3 In elem2

                                ' Each child's text goes into the first cell of a new row (a
                                ' single value passed to Rows.Add), giving one row per ide field.
                                If elem3.Name = "ide" Then

                                    For Each elem4 In elem3
                                        Me.dgvIdentificacaoNFE.Rows.Add(elem4.InnerText)
                                    Next



                                ElseIf elem3.Name = "emit" Then

                                    For Each elem4 In elem3

                                        ' The address group is flattened: its children become rows
                                        ' at the spot where enderEmit stands, between the
                                        ' emitter's other fields.
                                        If elem4.Name = "enderEmit" Then
                                            For Each elem5 In elem4
                                                Me.dgvDadosDoEmitente.Rows.Add(elem5.InnerText)
                                            Next
                                        Else
                                            Me.dgvDadosDoEmitente.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "dest" Then


                                    For Each elem4 In elem3


                                        If elem4.Name = "enderDest" Then
                                            For Each elem5 In elem4
                                                Me.dgvDadosDoDestinatario.Rows.Add(elem5.InnerText)
                                            Next
                                        Else
                                            Me.dgvDadosDoDestinatario.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "transp" Then


                                    For Each elem4 In elem3

                                        ' Only these three subgroups of transp are read, and any
                                        ' other child of transp adds no row. The names are
                                        ' distinct, so at most one of the separate Ifs matches a
                                        ' given child.
                                        If elem4.Name = "transporta" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If

                                        If elem4.Name = "veicTransp" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If


                                        If elem4.Name = "vol" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If


                                    Next


                                ElseIf elem3.Name = "infAdic" Then

                                    For Each elem4 In elem3

                                        ' obsCont is flattened into its children, while any other
                                        ' child of infAdic is added as one row of its whole inner
                                        ' text.
                                        If elem4.Name = "obsCont" Then

                                            For Each elem5 In elem4
                                                Me.dgvDadosAdicionais.Rows.Add(elem5.InnerText)
                                            Next

                                        Else

                                            Me.dgvDadosAdicionais.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "cobr" Then

                                    For Each elem4 In elem3

                                        ' Every fat and dup child is appended in order, so several
                                        ' dup groups follow one another in the grid with no
                                        ' separator row.
                                        If elem4.Name = "fat" Then


                                            For Each elem5 In elem4
                                                Me.dgvCobrancas.Rows.Add(elem5.InnerText)
                                            Next

                                        End If

                                        If elem4.Name = "dup" Then


                                            For Each elem5 In elem4
                                                Me.dgvCobrancas.Rows.Add(elem5.InnerText)
                                            Next

                                        End If
                                    Next

                                ElseIf elem3.Name = "total" Then

                                    For Each elem4 In elem3

                                        ' Only ICMSTot inside total is read.
                                        If elem4.Name = "ICMSTot" Then
                                            For Each elem5 In elem4
                                                Me.dgvTotal.Rows.Add(elem5.InnerText)
                                            Next
                                        End If

                                    Next


                                ElseIf elem3.Name = "entrega" Then

                                    ' Each entrega child adds one row, with no subgroup handling.
                                    For Each elem4 In elem3
                                        Me.dgvEntrega.Rows.Add(elem4.InnerText)
                                    Next

                                ElseIf elem3.Name = "det" Then

                                    ' Each det is one item. Its prod children and its ICMS
                                    ' children both go to dgvProdutos, in document order.
                                    For Each elem4 In elem3

                                        If elem4.Name = "prod" Then

                                            For Each elem5 In elem4

                                                ' Every prod field is shown in the grid before the
                                                ' vProd test, so vProd appears there as well as in
                                                ' the table.
                                                Me.dgvProdutos.Rows.Add(elem5.InnerText)


                                                If elem5.Name = "vProd" Then


                                                    ' The number is cut out of the element's markup. For
                                                    ' `<vProd xmlns="NS">100.50</vProd>` the steps leave
                                                    ' `"NS">100.50</vProd>`, then `"">100.50</vProd>`,
                                                    ' then `""100.50</vProd`, then `""100.50`, then
                                                    ' `100.50`.
                                                    Dim ValorVPROD As String = elem5.OuterXml
                                                    ValorVPROD = ValorVPROD.Replace("<vProd xmlns=", "")
                                                    ValorVPROD = ValorVPROD.Replace("http://www.portalfiscal.inf.br/nfe", "")
                                                    ValorVPROD = ValorVPROD.Replace(">", "")
                                                    ValorVPROD = ValorVPROD.Replace("</vProd", "")
                                                    ValorVPROD = ValorVPROD.Replace("""", "")
                                                    ' The dot decimal becomes a comma, so 100.50 ends as
                                                    ' 100,50 in the bound box.
                                                    ValorVPROD = ValorVPROD.Replace(".", ",")


                                                    ' Every vProd starts its own row. After the move,
                                                    ' the bound boxes edit that row.
                                                    Me.Xml_NFeBindingSource.AddNew()
                                                    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
                                                    Me.Xml_NFeBindingSource.MoveLast()
                                                    ValorProdNFeXmlTextBox.Text = ValorVPROD
                                                    ' The whole document text is stored in every row
                                                    ' this read creates.
                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                    ' Commits the new row with the value just written,
                                                    ' so the next AddNew starts from a committed row.
                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                End If


                                            Next

                                        End If

                                        ' This matches ICMS only as a direct child of det, unlike
                                        ' the second reader, which looks inside imposto.
                                        If elem4.Name = "ICMS" Then

                                            For Each elem5 In elem4

                                                Me.dgvProdutos.Rows.Add(elem5.InnerText)

                                                If elem5.Name = "vICMS" Then


                                                    ' The same markup stripping as for vProd, applied
                                                    ' with the vICMS tag names.
                                                    Dim ValorVICMS As String = elem5.OuterXml
                                                    ValorVICMS = ValorVICMS.Replace("<vICMS xmlns=", "")
                                                    ValorVICMS = ValorVICMS.Replace("http://www.portalfiscal.inf.br/nfe", "")
                                                    ValorVICMS = ValorVICMS.Replace(">", "")
                                                    ValorVICMS = ValorVICMS.Replace("</vICMS", "")
                                                    ValorVICMS = ValorVICMS.Replace("""", "")
                                                    ValorVICMS = ValorVICMS.Replace(".", ",")


                                                    ' A separate row holds only the ICMS value. The
                                                    ' vProd column stays empty on it and counts as 0
                                                    ' when summed.
                                                    Me.Xml_NFeBindingSource.AddNew()
                                                    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
                                                    Me.Xml_NFeBindingSource.MoveLast()
                                                    VICMSProdNFeXmlTextBox.Text = ValorVICMS
                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                End If
                                            Next

                                        End If


                                    Next
                                End If

                            Next


                        End If
                    Next

                End If

            Next

        End If

        ' Mono's grid counts each new row twice (added, then committed); a reset shows one row per record.
        Me.Xml_NFeBindingSource.ResetBindings(False)

        ' Both sums walk the grid's rows, so they run after the reset has rebuilt the grid from
        ' the table.
        SomarNFe()


        SomarVicmsNFe()

    End Sub
    ''' <summary>
    ''' Here AddNew happens only at CFOP, so one row stands for one item. The vProd, ICMSSN900,
    ''' IPITrib, PISAliq and COFINSAliq values that follow CFOP in the same det are written into
    ''' that row. Unlike the first reader, it also fills NumeroNFeXmlTextBox from nNF and reads
    ''' values with InnerText, so no markup stripping is needed.
    ''' </summary>
    Public Sub PRealizaLeituraXML2()
        Dim CnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text

        Dim Diretorio As String = System.IO.Directory.GetCurrentDirectory()


        Dim Processar_xml As String = Diretorio & "\" & CnpjEmitente & "\"
        ' This is the same path as in PRealizaLeituraXML, so both readers always load the same
        ' file.
        Dim ArquivoALer As String = Processar_xml & "Xml\" & "3 - Gerados Assinados e Validados\" & FrmNotaFiscal.IdNFeCabTextBox.Text & "\LineAss.xml"
        Dim xmlDoc As New Xml.XmlDocument()
        xmlDoc.XmlResolver = Nothing

        xmlDoc.Load(ArquivoALer)

        Dim elemList As XmlNodeList = xmlDoc.GetElementsByTagName("NFe")
        Dim elem As XmlElement, elem2 As XmlElement, elem3 As XmlElement, elem4 As XmlElement, elem5 As XmlElement, elem6 As XmlElement, elem7 As XmlElement
        Me.DadosNFeDataSet.Xml_NFe.Clear()
        Me.dgvCobrancas.Rows.Clear()
        Me.dgvDadosAdicionais.Rows.Clear()
        Me.dgvDadosDoDestinatario.Rows.Clear()
        Me.dgvDadosDoEmitente.Rows.Clear()
        Me.dgvEntrega.Rows.Clear()
        Me.dgvIdentificacaoNFE.Rows.Clear()
        Me.dgvTotal.Rows.Clear()
        Me.dgvTransportadora.Rows.Clear()
        Me.dgvProdutos.Rows.Clear()

        Dim lorvetraNFeXml As String = ""

        If Len(xmlDoc.OuterXml) > 0 Then

            For Each elem In elemList

                If elem.Name = "NFe" Then


                    For Each elem2 In elem

                        If elem2.Name = "infNFe" Then


                            For Each elem3 In elem2

                                If elem3.Name = "ide" Then

                                    For Each elem4 In elem3
                                        ' Only nNF is captured, and every ide field still goes to
                                        ' the grid below.
                                        If elem4.Name = "nNF" Then

                                            Dim elem4Tratado As String
                                            elem4Tratado = elem4.InnerText
                                            ' Written to the bound box before any AddNew in this
                                            ' pass; after the Clear above no row is current, so the
                                            ' number reaches no row.
                                            Me.NumeroNFeXmlTextBox.Text = elem4Tratado
                                        End If
                                        ' Runs for every ide child, nNF included.
                                        Me.dgvIdentificacaoNFE.Rows.Add(elem4.InnerText)
                                    Next



                                ElseIf elem3.Name = "emit" Then

                                    For Each elem4 In elem3

                                        If elem4.Name = "enderEmit" Then
                                            For Each elem5 In elem4
                                                Me.dgvDadosDoEmitente.Rows.Add(elem5.InnerText)
                                            Next
                                        Else
                                            Me.dgvDadosDoEmitente.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "dest" Then


                                    For Each elem4 In elem3


                                        If elem4.Name = "enderDest" Then
                                            For Each elem5 In elem4
                                                Me.dgvDadosDoDestinatario.Rows.Add(elem5.InnerText)
                                            Next
                                        Else
                                            Me.dgvDadosDoDestinatario.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "transp" Then


                                    For Each elem4 In elem3

                                        If elem4.Name = "transporta" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If

                                        If elem4.Name = "veicTransp" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If


                                        If elem4.Name = "vol" Then


                                            For Each elem5 In elem4
                                                Me.dgvTransportadora.Rows.Add(elem5.InnerText)
                                            Next

                                        End If


                                    Next


                                ElseIf elem3.Name = "infAdic" Then

                                    For Each elem4 In elem3

                                        If elem4.Name = "obsCont" Then

                                            For Each elem5 In elem4
                                                Me.dgvDadosAdicionais.Rows.Add(elem5.InnerText)
                                            Next

                                        Else

                                            Me.dgvDadosAdicionais.Rows.Add(elem4.InnerText)
                                        End If
                                    Next

                                ElseIf elem3.Name = "cobr" Then

                                    For Each elem4 In elem3

                                        If elem4.Name = "fat" Then


                                            For Each elem5 In elem4
                                                Me.dgvCobrancas.Rows.Add(elem5.InnerText)
                                            Next

                                        End If

                                        If elem4.Name = "dup" Then


                                            For Each elem5 In elem4
                                                Me.dgvCobrancas.Rows.Add(elem5.InnerText)
                                            Next

                                        End If
                                    Next

                                ElseIf elem3.Name = "total" Then

                                    For Each elem4 In elem3

                                        If elem4.Name = "ICMSTot" Then
                                            For Each elem5 In elem4
                                                Me.dgvTotal.Rows.Add(elem5.InnerText)
                                            Next
                                        End If

                                    Next


                                ElseIf elem3.Name = "entrega" Then

                                    For Each elem4 In elem3
                                        Me.dgvEntrega.Rows.Add(elem4.InnerText)
                                    Next

                                ElseIf elem3.Name = "det" Then

                                    For Each elem4 In elem3

                                        ' Only CFOP and vProd of prod reach the table. The other
                                        ' prod fields only go to dgvProdutos.
                                        If elem4.Name = "prod" Then ' loop de leitura Prod

                                            For Each elem5 In elem4
                                                Me.dgvProdutos.Rows.Add(elem5.InnerText)


                                                ' CFOP opens the item's row, and everything written
                                                ' for this det afterwards lands on it.
                                                If elem5.Name = "CFOP" Then

                                                    Dim ValorCFOP As String = elem5.InnerText

                                                    ' This is the only AddNew in this reader. A det
                                                    ' without CFOP adds no row, and its values overwrite
                                                    ' the fields of the previous item's row, or reach no
                                                    ' row if no item has been read yet.
                                                    Me.Xml_NFeBindingSource.AddNew()
                                                    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
                                                    Me.Xml_NFeBindingSource.MoveLast()
                                                    CFOPProdNFeXmlTextBox.Text = ValorCFOP
                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                End If

                                                If elem5.Name = "vProd" Then

                                                    ' InnerText holds just the text, such as 100.50,
                                                    ' which becomes 100,50.
                                                    Dim ValorVProd As String = elem5.InnerText
                                                    ValorVProd = ValorVProd.Replace(".", ",")
                                                    ValorProdNFeXmlTextBox.Text = ValorVProd
                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                    ' The value goes into the row CFOP opened, so this
                                                    ' depends on CFOP coming before vProd inside prod.
                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                End If


                                            Next

                                        End If

                                        ' Inside imposto, only the named ICMS, IPI, PIS and COFINS
                                        ' groups are read, each through one specific subgroup.
                                        If elem4.Name = "imposto" Then

                                            For Each elem5 In elem4

                                                If elem5.Name = "ICMS" Then
                                                    For Each elem6 In elem5
                                                        ' Only an ICMSSN900 subgroup is read. An item taxed
                                                        ' under any other ICMS subgroup leaves these fields
                                                        ' as the new row has them.
                                                        If elem6.Name = "ICMSSN900" Then

                                                            For Each elem7 In elem6

                                                                If elem7.Name = "orig" Then

                                                                    Dim ValorVORIG As String = elem7.InnerText


                                                                    OrigICMSProdNFeXmlTextBox.Text = ValorVORIG
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                                End If


                                                                ' The CSOSN value is written to two bound boxes, so
                                                                ' both fields of the row hold the same code.
                                                                If elem7.Name = "CSOSN" Then

                                                                    Dim ValorTEXTO As String = elem7.InnerText
                                                                    COSNCSTICMSProdNFeXmlTextBox.Text = ValorTEXTO
                                                                    ICMSProdNFeXmlTextBox.Text = ValorTEXTO
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                                End If


                                                                ' modBC goes through the same dot-to-comma step as
                                                                ' the amounts, which leaves a value without a dot
                                                                ' unchanged.
                                                                If elem7.Name = "modBC" Then

                                                                    Dim ValorVMOD As String = elem7.InnerText
                                                                    ValorVMOD = ValorVMOD.Replace(".", ",")


                                                                    ModBCICMSProdNFeXmlTextBox.Text = ValorVMOD
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                                End If


                                                                If elem7.Name = "vBC" Then

                                                                    Dim ValorVBC As String = elem7.InnerText
                                                                    ValorVBC = ValorVBC.Replace(".", ",")


                                                                    VBCICMSProdNFeXmlTextBox.Text = ValorVBC
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                                End If


                                                                If elem7.Name = "pICMS" Then

                                                                    Dim ValorPICMS As String = elem7.InnerText
                                                                    ValorPICMS = ValorPICMS.Replace(".", ",")


                                                                    PICMSProdNFeXmlTextBox.Text = ValorPICMS
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()


                                                                End If

                                                                If elem7.Name = "vICMS" Then

                                                                    Dim ValorVICMS As String = elem7.InnerText
                                                                    ValorVICMS = ValorVICMS.Replace(".", ",")


                                                                    VICMSProdNFeXmlTextBox.Text = ValorVICMS
                                                                    DadosXmlTextBox.Text = xmlDoc.OuterXml
                                                                    Me.Xml_NFeBindingSource.EndEdit()

                                                                End If
                                                            Next


                                                        End If

                                                    Next

                                                End If

                                                If elem5.Name = "IPI" Then
                                                    For Each elem6 In elem5
                                                        ' Only IPITrib is read, so other IPI subgroups fill
                                                        ' none of these fields.
                                                        If elem6.Name = "IPITrib" Then

                                                            For Each elem7 In elem6
                                                                If elem7.Name = "CST" Then

                                                                    Dim ValorTEXTO As String = elem7.InnerText
                                                                    ' The IPI, PIS and COFINS assignments have no
                                                                    ' EndEdit. Their text goes into the current row as
                                                                    ' it is set (the bindings update on change).
                                                                    CSTIPIProdNFeXMLTextBox.Text = ValorTEXTO
                                                                End If
                                                                If elem7.Name = "vBC" Then

                                                                    Dim ValorVBCIPI As String = elem7.InnerText
                                                                    ValorVBCIPI = ValorVBCIPI.Replace(".", ",")


                                                                    VBCIPIProdNFeXmlTextBox.Text = ValorVBCIPI
                                                                End If


                                                                If elem7.Name = "pIPI" Then

                                                                    Dim ValorPIPI As String = elem7.InnerText
                                                                    ValorPIPI = ValorPIPI.Replace(".", ",")


                                                                    PIPIProdNFeXmlTextBox.Text = ValorPIPI
                                                                End If


                                                                If elem7.Name = "vIPI" Then

                                                                    Dim ValorVIPI As String = elem7.InnerText
                                                                    ValorVIPI = ValorVIPI.Replace(".", ",")


                                                                    VIPIProdNFeXmlTextBox.Text = ValorVIPI


                                                                End If
                                                            Next
                                                        End If

                                                    Next

                                                End If

                                                If elem5.Name = "PIS" Then
                                                    For Each elem6 In elem5
                                                        ' Only PISAliq is read, so other PIS subgroups fill
                                                        ' none of these fields.
                                                        If elem6.Name = "PISAliq" Then

                                                            For Each elem7 In elem6
                                                                If elem7.Name = "CST" Then

                                                                    Dim ValorTEXTO As String = elem7.InnerText
                                                                    CSTPISProdNFeXmlTextBox.Text = ValorTEXTO
                                                                End If
                                                                If elem7.Name = "vBC" Then

                                                                    Dim ValorVBCPIS As String = elem7.InnerText
                                                                    ValorVBCPIS = ValorVBCPIS.Replace(".", ",")


                                                                    VBCPISProdNFeXmlTextBox.Text = ValorVBCPIS
                                                                End If


                                                                If elem7.Name = "pPIS" Then

                                                                    Dim ValorPPIS As String = elem7.InnerText
                                                                    ValorPPIS = ValorPPIS.Replace(".", ",")


                                                                    PPISIProdNFeXmlTextBox.Text = ValorPPIS
                                                                End If


                                                                If elem7.Name = "vPIS" Then

                                                                    Dim ValorVPIS As String = elem7.InnerText
                                                                    ValorVPIS = ValorVPIS.Replace(".", ",")


                                                                    VPISProdNFeXmlTextBox.Text = ValorVPIS


                                                                End If
                                                            Next
                                                        End If

                                                    Next

                                                End If

                                                If elem5.Name = "COFINS" Then
                                                    For Each elem6 In elem5
                                                        ' Only COFINSAliq is read, so other COFINS subgroups
                                                        ' fill none of these fields.
                                                        If elem6.Name = "COFINSAliq" Then

                                                            For Each elem7 In elem6
                                                                If elem7.Name = "CST" Then

                                                                    Dim ValorTEXTO As String = elem7.InnerText
                                                                    CSTCofinsProdNFeXmlTextBox.Text = ValorTEXTO
                                                                End If
                                                                If elem7.Name = "vBC" Then

                                                                    Dim ValorVBCCofins As String = elem7.InnerText
                                                                    ValorVBCCofins = ValorVBCCofins.Replace(".", ",")


                                                                    VBCCofinsProdNFeXmlTextBox.Text = ValorVBCCofins
                                                                End If


                                                                If elem7.Name = "pCOFINS" Then

                                                                    Dim ValorPCofins As String = elem7.InnerText
                                                                    ValorPCofins = ValorPCofins.Replace(".", ",")


                                                                    PCofinsProdNFeXmlTextBox.Text = ValorPCofins
                                                                End If


                                                                If elem7.Name = "vCOFINS" Then

                                                                    Dim ValorVCofins As String = elem7.InnerText
                                                                    ValorVCofins = ValorVCofins.Replace(".", ",")


                                                                    VCofinsProdNFeXmlTextBox.Text = ValorVCofins


                                                                End If
                                                            Next
                                                        End If

                                                    Next

                                                End If

                                            Next

                                        End If


                                    Next
                                End If

                            Next


                        End If
                    Next

                End If

            Next

        End If

        ' Mono's grid counts each new row twice (added, then committed); a reset shows one row per record.
        Me.Xml_NFeBindingSource.ResetBindings(False)

        ' These sums run in the same order and at the same point as in the first reader.
        SomarNFe()


        SomarVicmsNFe()

    End Sub
    ''' <summary>
    ''' Walks every grid row and adds cell 3 into Soma, which is reset first so repeated calls do
    ''' not pile up. The label then shows the formatted total.
    ''' </summary>
    Public Sub SomarNFe()
        Me.Soma = 0
        For Each RowItem As DataGridViewRow In Me.Xml_NFeDataGridView.Rows
            ' DBNull's ToString is empty, so null cells are caught here too and written back as 0
            ' before the addition.
            If RowItem.Cells(3).Value.ToString = "" Then
                RowItem.Cells(3).Value = 0
            End If
            ' Value is an Object, so this is a late-bound addition that converts the cell to
            ' Double using the current culture. With a comma culture, 100,50 plus 49,50 gives 150.
            Me.Soma += RowItem.Cells(3).Value
        Next

        ' FormatNumber applies the current culture's number format, so 150 shows as 150,00 under a
        ' comma-decimal, two-digit culture.
        Me.Label1ValorNFe.Text = FormatNumber(Soma)
    End Sub
    ''' <summary>
    ''' Same walk as SomarNFe over cell 11, totalled into Vicms and shown in LabelICMS. Empty or
    ''' null cells are written back as 0.
    ''' </summary>
    Public Sub SomarVicmsNFe()
        Me.Vicms = 0
        For Each RowItem As DataGridViewRow In Me.Xml_NFeDataGridView.Rows
            If RowItem.Cells(11).Value.ToString = "" Then
                RowItem.Cells(11).Value = 0
            End If
            Me.Vicms += RowItem.Cells(11).Value
        Next

        Me.LabelICMS.Text = FormatNumber(Vicms)
    End Sub
    Private Sub SalvarXml()
        ' Validate runs first so that a value still being typed in the focused control is pushed
        ' into its row before EndEdit commits it.
        Me.Validate()
        Me.Xml_NFeBindingSource.EndEdit()


        ' Sends the table's pending inserts, updates and deletes through the generated adapters in
        ' a single call.
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)


    End Sub

    ''' <summary>
    ''' Gives Abre the full path of LineAss.xml, built the same way the readers build it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim CnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text

        Dim Diretorio As String = System.IO.Directory.GetCurrentDirectory()


        Dim Processar_xml As String = Diretorio & "\" & CnpjEmitente & "\"

        ' Uses the same path pieces as the readers, ending with the file name.
        Abre(Processar_xml & "Xml\" & "3 - Gerados Assinados e Validados\" & FrmNotaFiscal.IdNFeCabTextBox.Text & "\LineAss.xml")

    End Sub

    ''' <summary>
    ''' Runs when the form loads, before any button can trigger a read. It fills Emitente_NFe
    ''' through FillControle with the control value taken from FrmNotaFiscal.
    ''' </summary>
    Private Sub LerXml_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, FrmNotaFiscal.ControleEmitenteTextBox.Text)
    End Sub

    ''' <summary>
    ''' Runs the reader that adds one row per vProd and per vICMS.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call PRealizaLeituraXML()
    End Sub

    ''' <summary>
    ''' Gives Abre the note's folder rather than the file, using the same prefix as Button1 without
    ''' the LineAss.xml part.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim CnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text

        Dim Diretorio As String = System.IO.Directory.GetCurrentDirectory()


        Dim Processar_xml As String = Diretorio & "\" & CnpjEmitente & "\"

        Abre(Processar_xml & "Xml\" & "3 - Gerados Assinados e Validados\" & FrmNotaFiscal.IdNFeCabTextBox.Text)
    End Sub

    ''' <summary>
    ''' Runs the per-item reader that starts rows at CFOP.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click


        Call PRealizaLeituraXML2()

    End Sub

    ''' <summary>
    ''' Copies the label totals into the FrmNotaFiscal header, so SomarNFe and SomarVicmsNFe have to
    ''' run first. The same product total goes into both the products field and the note total
    ''' field.
    ''' </summary>
    Public Sub AlteraValorNFeXml()
        ' The label already holds formatted text, and FormatNumber reads it back as a number and
        ' formats it again. Text that is not numeric makes it throw.
        FrmNotaFiscal.VProdutosNFeCabTextBox.Text = FormatNumber(Label1ValorNFe.Text)
        FrmNotaFiscal.VNotaFiscalNFeCabTextBox.Text = FormatNumber(Label1ValorNFe.Text)
        FrmNotaFiscal.VICMSNFeCabTextBox.Text = FormatNumber(LabelICMS.Text)

    End Sub

    ''' <summary>
    ''' Reads with the per-item reader, then warns when the summed product total differs from the
    ''' header's note total.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Call PRealizaLeituraXML2()
        ' Both sides go through FormatNumber, so equal amounts compare equal as text. A header
        ' holding 150 becomes 150,00 and matches a label showing 150,00, and a non-numeric header
        ' text throws here.
        If Label1ValorNFe.Text <> FormatNumber(FrmNotaFiscal.VNotaFiscalNFeCabTextBox.Text) Then
            ' ShowDialog blocks until the message is dismissed, and Close then disposes of the
            ' form it shows.
            MensagemDivergencia.ShowDialog()
            MensagemDivergencia.Close()
        End If
    End Sub

    Private Sub Xml_NFeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Xml_NFeDataGridView.CellContentClick

    End Sub
End Class
