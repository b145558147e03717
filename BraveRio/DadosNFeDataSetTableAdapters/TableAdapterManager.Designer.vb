Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _emitente_NFeTableAdapter As Emitente_NFeTableAdapter
        
        Private _cabecalho_NFeTableAdapter As Cabecalho_NFeTableAdapter
        
        Private _fatura_NFeTableAdapter As Fatura_NFeTableAdapter
        
        Private _duplicatas_NFeTableAdapter As Duplicatas_NFeTableAdapter
        
        Private _statusInfoProt_NFeTableAdapter As StatusInfoProt_NFeTableAdapter
        
        Private _cCe_NFeTableAdapter As CCe_NFeTableAdapter
        
        Private _itens_NFeTableAdapter As Itens_NFeTableAdapter
        
        Private _tAB_VENDATableAdapter As TAB_VENDATableAdapter
        
        Private _tAB_VENDA_PRODUTOSTableAdapter As TAB_VENDA_PRODUTOSTableAdapter
        
        Private _cST_NFeTableAdapter As CST_NFeTableAdapter
        
        Private _cFOP_NFeTableAdapter As CFOP_NFeTableAdapter
        
        Private _cadastroItens_NFeTableAdapter As CadastroItens_NFeTableAdapter
        
        Private _inultilzacao_NFeTableAdapter As Inultilzacao_NFeTableAdapter
        
        Private _destinatario_NFeTableAdapter As Destinatario_NFeTableAdapter
        
        Private _transportadora_NFeTableAdapter As Transportadora_NFeTableAdapter
        
        Private _iBPTAX_NFeTableAdapter As IBPTAX_NFeTableAdapter
        
        Private _tAB_CLIENTETableAdapter As TAB_CLIENTETableAdapter
        
        Private _tAB_ESTOQUETableAdapter As TAB_ESTOQUETableAdapter
        
        Private _tAB_USUARIOSTableAdapter As TAB_USUARIOSTableAdapter
        
        Private _tAB_VENDEDORTableAdapter As TAB_VENDEDORTableAdapter
        
        Private _cad_Cidade_IBGETableAdapter As Cad_Cidade_IBGETableAdapter
        
        Private _xml_NFeTableAdapter As Xml_NFeTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Emitente_NFeTableAdapter() As Emitente_NFeTableAdapter
            Get
                Return Me._emitente_NFeTableAdapter
            End Get
            Set
                Me._emitente_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Cabecalho_NFeTableAdapter() As Cabecalho_NFeTableAdapter
            Get
                Return Me._cabecalho_NFeTableAdapter
            End Get
            Set
                Me._cabecalho_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Fatura_NFeTableAdapter() As Fatura_NFeTableAdapter
            Get
                Return Me._fatura_NFeTableAdapter
            End Get
            Set
                Me._fatura_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Duplicatas_NFeTableAdapter() As Duplicatas_NFeTableAdapter
            Get
                Return Me._duplicatas_NFeTableAdapter
            End Get
            Set
                Me._duplicatas_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property StatusInfoProt_NFeTableAdapter() As StatusInfoProt_NFeTableAdapter
            Get
                Return Me._statusInfoProt_NFeTableAdapter
            End Get
            Set
                Me._statusInfoProt_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CCe_NFeTableAdapter() As CCe_NFeTableAdapter
            Get
                Return Me._cCe_NFeTableAdapter
            End Get
            Set
                Me._cCe_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Itens_NFeTableAdapter() As Itens_NFeTableAdapter
            Get
                Return Me._itens_NFeTableAdapter
            End Get
            Set
                Me._itens_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDATableAdapter() As TAB_VENDATableAdapter
            Get
                Return Me._tAB_VENDATableAdapter
            End Get
            Set
                Me._tAB_VENDATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDA_PRODUTOSTableAdapter() As TAB_VENDA_PRODUTOSTableAdapter
            Get
                Return Me._tAB_VENDA_PRODUTOSTableAdapter
            End Get
            Set
                Me._tAB_VENDA_PRODUTOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CST_NFeTableAdapter() As CST_NFeTableAdapter
            Get
                Return Me._cST_NFeTableAdapter
            End Get
            Set
                Me._cST_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CFOP_NFeTableAdapter() As CFOP_NFeTableAdapter
            Get
                Return Me._cFOP_NFeTableAdapter
            End Get
            Set
                Me._cFOP_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CadastroItens_NFeTableAdapter() As CadastroItens_NFeTableAdapter
            Get
                Return Me._cadastroItens_NFeTableAdapter
            End Get
            Set
                Me._cadastroItens_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Inultilzacao_NFeTableAdapter() As Inultilzacao_NFeTableAdapter
            Get
                Return Me._inultilzacao_NFeTableAdapter
            End Get
            Set
                Me._inultilzacao_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Destinatario_NFeTableAdapter() As Destinatario_NFeTableAdapter
            Get
                Return Me._destinatario_NFeTableAdapter
            End Get
            Set
                Me._destinatario_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Transportadora_NFeTableAdapter() As Transportadora_NFeTableAdapter
            Get
                Return Me._transportadora_NFeTableAdapter
            End Get
            Set
                Me._transportadora_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property IBPTAX_NFeTableAdapter() As IBPTAX_NFeTableAdapter
            Get
                Return Me._iBPTAX_NFeTableAdapter
            End Get
            Set
                Me._iBPTAX_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_CLIENTETableAdapter() As TAB_CLIENTETableAdapter
            Get
                Return Me._tAB_CLIENTETableAdapter
            End Get
            Set
                Me._tAB_CLIENTETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_ESTOQUETableAdapter() As TAB_ESTOQUETableAdapter
            Get
                Return Me._tAB_ESTOQUETableAdapter
            End Get
            Set
                Me._tAB_ESTOQUETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_USUARIOSTableAdapter() As TAB_USUARIOSTableAdapter
            Get
                Return Me._tAB_USUARIOSTableAdapter
            End Get
            Set
                Me._tAB_USUARIOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAB_VENDEDORTableAdapter() As TAB_VENDEDORTableAdapter
            Get
                Return Me._tAB_VENDEDORTableAdapter
            End Get
            Set
                Me._tAB_VENDEDORTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Cad_Cidade_IBGETableAdapter() As Cad_Cidade_IBGETableAdapter
            Get
                Return Me._cad_Cidade_IBGETableAdapter
            End Get
            Set
                Me._cad_Cidade_IBGETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Xml_NFeTableAdapter() As Xml_NFeTableAdapter
            Get
                Return Me._xml_NFeTableAdapter
            End Get
            Set
                Me._xml_NFeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._emitente_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emitente_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._emitente_NFeTableAdapter.Connection
                End If
                If ((Not (Me._cabecalho_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cabecalho_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cabecalho_NFeTableAdapter.Connection
                End If
                If ((Not (Me._fatura_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fatura_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fatura_NFeTableAdapter.Connection
                End If
                If ((Not (Me._duplicatas_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duplicatas_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duplicatas_NFeTableAdapter.Connection
                End If
                If ((Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statusInfoProt_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._statusInfoProt_NFeTableAdapter.Connection
                End If
                If ((Not (Me._cCe_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cCe_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cCe_NFeTableAdapter.Connection
                End If
                If ((Not (Me._itens_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itens_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itens_NFeTableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDATableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDA_PRODUTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDA_PRODUTOSTableAdapter.Connection
                End If
                If ((Not (Me._cST_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cST_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cST_NFeTableAdapter.Connection
                End If
                If ((Not (Me._cFOP_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cFOP_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cFOP_NFeTableAdapter.Connection
                End If
                If ((Not (Me._cadastroItens_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cadastroItens_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cadastroItens_NFeTableAdapter.Connection
                End If
                If ((Not (Me._inultilzacao_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inultilzacao_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inultilzacao_NFeTableAdapter.Connection
                End If
                If ((Not (Me._destinatario_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._destinatario_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._destinatario_NFeTableAdapter.Connection
                End If
                If ((Not (Me._transportadora_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transportadora_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transportadora_NFeTableAdapter.Connection
                End If
                If ((Not (Me._iBPTAX_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._iBPTAX_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._iBPTAX_NFeTableAdapter.Connection
                End If
                If ((Not (Me._tAB_CLIENTETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_CLIENTETableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_CLIENTETableAdapter.Connection
                End If
                If ((Not (Me._tAB_ESTOQUETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_ESTOQUETableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_ESTOQUETableAdapter.Connection
                End If
                If ((Not (Me._tAB_USUARIOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_USUARIOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_USUARIOSTableAdapter.Connection
                End If
                If ((Not (Me._tAB_VENDEDORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAB_VENDEDORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAB_VENDEDORTableAdapter.Connection
                End If
                If ((Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cad_Cidade_IBGETableAdapter.Connection) Is Nothing)) Then
                    Return Me._cad_Cidade_IBGETableAdapter.Connection
                End If
                If ((Not (Me._xml_NFeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._xml_NFeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._xml_NFeTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As DadosNFeDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._emitente_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Emitente_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emitente_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cabecalho_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cabecalho_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cabecalho_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fatura_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Fatura_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fatura_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duplicatas_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Duplicatas_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duplicatas_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.StatusInfoProt_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._statusInfoProt_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cCe_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CCe_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cCe_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._itens_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Itens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._itens_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cST_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CST_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cST_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cFOP_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CFOP_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cFOP_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cadastroItens_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CadastroItens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cadastroItens_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._inultilzacao_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Inultilzacao_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._inultilzacao_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._destinatario_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Destinatario_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._destinatario_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._transportadora_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Transportadora_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._transportadora_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cad_Cidade_IBGE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cad_Cidade_IBGETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._xml_NFeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Xml_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._xml_NFeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DadosNFeDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._emitente_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Emitente_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emitente_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cabecalho_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Cabecalho_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cabecalho_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fatura_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Fatura_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fatura_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duplicatas_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Duplicatas_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duplicatas_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.StatusInfoProt_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._statusInfoProt_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cCe_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CCe_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cCe_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._itens_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Itens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._itens_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cST_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CST_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cST_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cFOP_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CFOP_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cFOP_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cadastroItens_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CadastroItens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cadastroItens_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._inultilzacao_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Inultilzacao_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._inultilzacao_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._destinatario_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Destinatario_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._destinatario_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._transportadora_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Transportadora_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._transportadora_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Cad_Cidade_IBGE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._cad_Cidade_IBGETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._xml_NFeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Xml_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._xml_NFeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DadosNFeDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._xml_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Xml_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._xml_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cad_Cidade_IBGE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cad_Cidade_IBGETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDEDOR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDEDORTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_USUARIOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_USUARIOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_ESTOQUE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_ESTOQUETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_CLIENTE.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_CLIENTETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.IBPTAX_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._iBPTAX_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._transportadora_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Transportadora_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._transportadora_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._destinatario_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Destinatario_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._destinatario_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._inultilzacao_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Inultilzacao_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._inultilzacao_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cadastroItens_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CadastroItens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cadastroItens_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cFOP_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CFOP_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cFOP_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cST_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CST_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cST_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA_PRODUTOS.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDA_PRODUTOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TAB_VENDA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tAB_VENDATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._itens_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Itens_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._itens_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cCe_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CCe_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cCe_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.StatusInfoProt_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._statusInfoProt_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duplicatas_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Duplicatas_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duplicatas_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fatura_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Fatura_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fatura_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cabecalho_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cabecalho_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cabecalho_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emitente_NFeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Emitente_NFe.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emitente_NFeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DadosNFeDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._emitente_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emitente_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cabecalho_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cabecalho_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._fatura_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fatura_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._duplicatas_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duplicatas_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._statusInfoProt_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cCe_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cCe_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._itens_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itens_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDA_PRODUTOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cST_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cST_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cFOP_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cFOP_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cadastroItens_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cadastroItens_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._inultilzacao_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._inultilzacao_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._destinatario_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._destinatario_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._transportadora_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._transportadora_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._iBPTAX_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._iBPTAX_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_CLIENTETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_CLIENTETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_ESTOQUETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_ESTOQUETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_USUARIOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_USUARIOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAB_VENDEDORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAB_VENDEDORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cad_Cidade_IBGETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._xml_NFeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._xml_NFeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try
                '---- Prepare for update -----------
                '
                If (Not (Me._emitente_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emitente_NFeTableAdapter, Me._emitente_NFeTableAdapter.Connection)
                    Me._emitente_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._emitente_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._emitente_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emitente_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emitente_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cabecalho_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cabecalho_NFeTableAdapter, Me._cabecalho_NFeTableAdapter.Connection)
                    Me._cabecalho_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cabecalho_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cabecalho_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cabecalho_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cabecalho_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fatura_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fatura_NFeTableAdapter, Me._fatura_NFeTableAdapter.Connection)
                    Me._fatura_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fatura_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fatura_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fatura_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fatura_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duplicatas_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duplicatas_NFeTableAdapter, Me._duplicatas_NFeTableAdapter.Connection)
                    Me._duplicatas_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._duplicatas_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._duplicatas_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duplicatas_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duplicatas_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._statusInfoProt_NFeTableAdapter, Me._statusInfoProt_NFeTableAdapter.Connection)
                    Me._statusInfoProt_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._statusInfoProt_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._statusInfoProt_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._statusInfoProt_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._statusInfoProt_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cCe_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cCe_NFeTableAdapter, Me._cCe_NFeTableAdapter.Connection)
                    Me._cCe_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cCe_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cCe_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cCe_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cCe_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itens_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itens_NFeTableAdapter, Me._itens_NFeTableAdapter.Connection)
                    Me._itens_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itens_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itens_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itens_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itens_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDATableAdapter, Me._tAB_VENDATableAdapter.Connection)
                    Me._tAB_VENDATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDA_PRODUTOSTableAdapter, Me._tAB_VENDA_PRODUTOSTableAdapter.Connection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDA_PRODUTOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cST_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cST_NFeTableAdapter, Me._cST_NFeTableAdapter.Connection)
                    Me._cST_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cST_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cST_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cST_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cST_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cFOP_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cFOP_NFeTableAdapter, Me._cFOP_NFeTableAdapter.Connection)
                    Me._cFOP_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cFOP_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cFOP_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cFOP_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cFOP_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cadastroItens_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cadastroItens_NFeTableAdapter, Me._cadastroItens_NFeTableAdapter.Connection)
                    Me._cadastroItens_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cadastroItens_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cadastroItens_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cadastroItens_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cadastroItens_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inultilzacao_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inultilzacao_NFeTableAdapter, Me._inultilzacao_NFeTableAdapter.Connection)
                    Me._inultilzacao_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inultilzacao_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inultilzacao_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inultilzacao_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inultilzacao_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._destinatario_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._destinatario_NFeTableAdapter, Me._destinatario_NFeTableAdapter.Connection)
                    Me._destinatario_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._destinatario_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._destinatario_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._destinatario_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._destinatario_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transportadora_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transportadora_NFeTableAdapter, Me._transportadora_NFeTableAdapter.Connection)
                    Me._transportadora_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._transportadora_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._transportadora_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transportadora_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transportadora_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._iBPTAX_NFeTableAdapter, Me._iBPTAX_NFeTableAdapter.Connection)
                    Me._iBPTAX_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._iBPTAX_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._iBPTAX_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._iBPTAX_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._iBPTAX_NFeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_CLIENTETableAdapter, Me._tAB_CLIENTETableAdapter.Connection)
                    Me._tAB_CLIENTETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CLIENTETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_CLIENTETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_ESTOQUETableAdapter, Me._tAB_ESTOQUETableAdapter.Connection)
                    Me._tAB_ESTOQUETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_ESTOQUETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_ESTOQUETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_ESTOQUETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_ESTOQUETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_USUARIOSTableAdapter, Me._tAB_USUARIOSTableAdapter.Connection)
                    Me._tAB_USUARIOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_USUARIOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_USUARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_USUARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_USUARIOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAB_VENDEDORTableAdapter, Me._tAB_VENDEDORTableAdapter.Connection)
                    Me._tAB_VENDEDORTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDEDORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tAB_VENDEDORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAB_VENDEDORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAB_VENDEDORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cad_Cidade_IBGETableAdapter, Me._cad_Cidade_IBGETableAdapter.Connection)
                    Me._cad_Cidade_IBGETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cad_Cidade_IBGETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cad_Cidade_IBGETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cad_Cidade_IBGETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cad_Cidade_IBGETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._xml_NFeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._xml_NFeTableAdapter, Me._xml_NFeTableAdapter.Connection)
                    Me._xml_NFeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._xml_NFeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._xml_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._xml_NFeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._xml_NFeTableAdapter.Adapter)
                    End If
                End If
                
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows, allAddedRows))
                
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._emitente_NFeTableAdapter) Is Nothing) Then
                    Me._emitente_NFeTableAdapter.Connection = CType(revertConnections(Me._emitente_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._emitente_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cabecalho_NFeTableAdapter) Is Nothing) Then
                    Me._cabecalho_NFeTableAdapter.Connection = CType(revertConnections(Me._cabecalho_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cabecalho_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fatura_NFeTableAdapter) Is Nothing) Then
                    Me._fatura_NFeTableAdapter.Connection = CType(revertConnections(Me._fatura_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fatura_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duplicatas_NFeTableAdapter) Is Nothing) Then
                    Me._duplicatas_NFeTableAdapter.Connection = CType(revertConnections(Me._duplicatas_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._duplicatas_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._statusInfoProt_NFeTableAdapter) Is Nothing) Then
                    Me._statusInfoProt_NFeTableAdapter.Connection = CType(revertConnections(Me._statusInfoProt_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._statusInfoProt_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cCe_NFeTableAdapter) Is Nothing) Then
                    Me._cCe_NFeTableAdapter.Connection = CType(revertConnections(Me._cCe_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cCe_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itens_NFeTableAdapter) Is Nothing) Then
                    Me._itens_NFeTableAdapter.Connection = CType(revertConnections(Me._itens_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itens_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDATableAdapter) Is Nothing) Then
                    Me._tAB_VENDATableAdapter.Connection = CType(revertConnections(Me._tAB_VENDATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDA_PRODUTOSTableAdapter) Is Nothing) Then
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Connection = CType(revertConnections(Me._tAB_VENDA_PRODUTOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDA_PRODUTOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cST_NFeTableAdapter) Is Nothing) Then
                    Me._cST_NFeTableAdapter.Connection = CType(revertConnections(Me._cST_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cST_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cFOP_NFeTableAdapter) Is Nothing) Then
                    Me._cFOP_NFeTableAdapter.Connection = CType(revertConnections(Me._cFOP_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cFOP_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cadastroItens_NFeTableAdapter) Is Nothing) Then
                    Me._cadastroItens_NFeTableAdapter.Connection = CType(revertConnections(Me._cadastroItens_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cadastroItens_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inultilzacao_NFeTableAdapter) Is Nothing) Then
                    Me._inultilzacao_NFeTableAdapter.Connection = CType(revertConnections(Me._inultilzacao_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inultilzacao_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._destinatario_NFeTableAdapter) Is Nothing) Then
                    Me._destinatario_NFeTableAdapter.Connection = CType(revertConnections(Me._destinatario_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._destinatario_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transportadora_NFeTableAdapter) Is Nothing) Then
                    Me._transportadora_NFeTableAdapter.Connection = CType(revertConnections(Me._transportadora_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._transportadora_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._iBPTAX_NFeTableAdapter) Is Nothing) Then
                    Me._iBPTAX_NFeTableAdapter.Connection = CType(revertConnections(Me._iBPTAX_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._iBPTAX_NFeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_CLIENTETableAdapter) Is Nothing) Then
                    Me._tAB_CLIENTETableAdapter.Connection = CType(revertConnections(Me._tAB_CLIENTETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_CLIENTETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_ESTOQUETableAdapter) Is Nothing) Then
                    Me._tAB_ESTOQUETableAdapter.Connection = CType(revertConnections(Me._tAB_ESTOQUETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_ESTOQUETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_USUARIOSTableAdapter) Is Nothing) Then
                    Me._tAB_USUARIOSTableAdapter.Connection = CType(revertConnections(Me._tAB_USUARIOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_USUARIOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAB_VENDEDORTableAdapter) Is Nothing) Then
                    Me._tAB_VENDEDORTableAdapter.Connection = CType(revertConnections(Me._tAB_VENDEDORTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tAB_VENDEDORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cad_Cidade_IBGETableAdapter) Is Nothing) Then
                    Me._cad_Cidade_IBGETableAdapter.Connection = CType(revertConnections(Me._cad_Cidade_IBGETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cad_Cidade_IBGETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._xml_NFeTableAdapter) Is Nothing) Then
                    Me._xml_NFeTableAdapter.Connection = CType(revertConnections(Me._xml_NFeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._xml_NFeTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
