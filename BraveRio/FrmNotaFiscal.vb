Imports System.Xml
Imports System.Net.Sockets
Imports System.Security
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports RM.Diretorio.View.FrmDiretorios
Imports MetroFramework

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these fields is a Friend WithEvents column, so any code in the same assembly can
    ''' read or replace it. It stays Nothing until an instance is assigned, and reading a member
    ''' such as HeaderText before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents vICMSDesonImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDifImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vICMSDIFImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Because these fields are declared WithEvents, VB wraps each one in a property. Assigning a
    ''' new column object moves any Handles-clause handlers from the old instance to the new one, so
    ''' handlers survive the swap but settings on the old object do not.
    ''' </summary>
    Friend WithEvents CSTIPIImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcIPIImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pIPIImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vIPIImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The identifiers group the columns by the tax name they contain. A DataGridView shows columns
    ''' by each column's DisplayIndex, not by the order the fields are declared here, so reordering
    ''' these lines does not change the grid.
    ''' </summary>
    Friend WithEvents CSTPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcIInfoImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcPISSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdPISImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pPISSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vPISSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdPISSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdPISSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A column appears in a grid only after it is added to that grid's Columns collection. One
    ''' column instance cannot sit in two grids at once, because DataGridView rejects a column that
    ''' already belongs to another grid.
    ''' </summary>
    Friend WithEvents CSTCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdCofinsImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcCofinsSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCofinsSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vCofinsSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcCofinsSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdCofinsSTImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewTextBoxColumn holds cell values as Object, so any code that reads these cells
    ''' must convert the values itself before doing arithmetic on them.
    ''' </summary>
    Friend WithEvents vBaseCalcISSQNImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqSSQNImpItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InfoAdicionalProdItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CESTItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vTotalTribItensNFe As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These three columns keep generic numbered names, so nothing but the field name identifies
    ''' them in code. Since the fields are Friend, renaming one means updating every reference in
    ''' the assembly, not just in this form.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn24 As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As Global.System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Variaveig Globais"

    ''' <summary>
    ''' A class-level Dim is Private to this form and starts as Nothing, so every use must come
    ''' after the assignment.
    ''' </summary>
    Dim frmProc As frmProcess

    ''' <summary>
    ''' This starts as Nothing until assigned. An XmlElement belongs to the XmlDocument that created
    ''' it, so it must go through ImportNode before it is appended to another document.
    ''' </summary>
    Dim assinaturaDig As XmlElement

#End Region

End Class
