' Declares a DevExpress form's controls and the state its code keeps between steps. The panels,
' group boxes, labels, text and memo editors, tab pages, spin editor and buttons are WithEvents
' fields. The remaining fields hold form-level state: a public DataSet, a public String, a date,
' Single totals that start at zero, Boolean flags that start False, and a DataTable.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmNFE_QG_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause for these controls receive their events, and
    ''' assigning a new control to one of these fields moves those handlers to the new control.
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
    ''' Created with the form, so it is never Nothing unless other code replaces it; it is Public,
    ''' so a caller can fill or read it from outside the form.
    ''' </summary>
    Public dsNota As New DataSet

    Private wd_datahoraemissao As Date
    Public wc_tagenvio As String

    Private wc_ambiente As String

    ''' <summary>
    ''' Each instance starts with these totals at zero; nothing here resets them, so a single
    ''' instance keeps whatever values the form's code leaves in them.
    ''' </summary>
    Private wn_totFCB As Single = 0
    Private wn_totdest As Single = 0
    Private wn_totremet As Single = 0

    Private wl_interestadualnaocontribuinte As Boolean = False
    Private wn_totbcst As Single = 0
    ''' <summary>
    ''' Unlike the totals, these String fields have no initializer and stay Nothing until assigned.
    ''' </summary>
    Private wc_base64PDF As String

    Private wn_totalAproveitaCredito As Single = 0
    Private tbPedidoMp As New DataTable

    Private wn_auxreforma1 As Single = 0
    Private wn_auxreforma2 As Single = 0

    Private wn_totIBS As Single = 0
    Private wn_totCBS As Single = 0
    Private wn_totBASE_Reforma As Single = 0
    Private wl_semgruporeforma As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs first, so the control fields are set before any later code in the
    ''' constructor or the caller uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is True and it exists; MyBase.Dispose
        ' still runs either way, so the base form releases its own resources.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
