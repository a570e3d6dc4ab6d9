' Declares the fields and lifetime plumbing of a DevExpress XtraForm: WithEvents control fields,
' form-level state (a public DataSet, an emission timestamp, a public send tag, an environment
' string and running Single totals), a constructor and a Dispose override. Every state field is
' class-level, so any member of the partial class can read or accumulate it. The numeric totals
' and flags start at zero or False each time a form instance is created.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Printing
Imports System.Security.Cryptography.X509Certificates
Imports System.Management
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods bind to their events through Handles clauses, and
    ''' assigning a different instance to one of these fields moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraSerieNota As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNumeroNota As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNatureza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdEmitir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRetDocumento As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblXML As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPDF As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCodigoRetorno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraResultado As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblEmissao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabResultado As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdXML As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConsulta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCCe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCorrecao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCorrecao As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spSequencia As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmdTAGVelmerex As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraBotao As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' dsNota is Public and created along with the form, so it is never Nothing after construction
    ''' and a caller can fill it before the form is shown.
    ''' </summary>
    Public dsNota As New DataSet
    Dim wd_datahoraemissao As DateTime
    Public wc_tagenvio As String
    Dim wc_ambiente As String
    ''' <summary>
    ''' These totals are Single, which keeps about seven significant digits, so a sum such as
    ''' 123456.78 is held as roughly 123456.8.
    ''' </summary>
    Dim wn_totFCB As Single = 0
    Dim wn_totdest As Single = 0
    Dim wn_totremet As Single = 0
    Dim wl_interestadualnaocontribuinte As Boolean = False
    Dim wn_totbcst As Single = 0
    Dim wc_base64PDF As String
    Dim wn_totalAproveitaCredito As Single = 0
    Dim tbPedidoMp As New DataTable


    Dim wn_auxreforma1 As Single = 0 'somatorio IBSUF
    Dim wn_auxreforma2 As Single = 0 'somatorio IBSMUN
    Dim wn_totIBS As Single = 0 'somatorio IBS
    Dim wn_totCBS As Single = 0 'somatorio CBS
    ''' <summary>
    ''' This is a running sum like the commented totals above it, and it also starts at zero for
    ''' each new form.
    ''' </summary>
    Dim wn_totBASE_Reforma As Single = 0

    ''' <summary>
    ''' The flag starts False on each new form instance.
    ''' </summary>
    Dim wl_semgruporeforma As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first so that the control fields are populated before any other
    ''' member touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and it is released only when disposing is True, meaning
        ' Dispose was called explicitly rather than reached through finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
