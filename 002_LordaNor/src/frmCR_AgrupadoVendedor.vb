' Declares one part of a DevExpress form: designer-created controls, and a DataSet with three
' DataTables and decimal totals held as form-level state. It also has a Dispose override that
' frees the designer container before the base form.
Imports System.Data.OleDb
Imports DevExpress.XtraRichEdit.Model.History

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_AgrupadoVendedor
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtCadastro As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optDtCadastro As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' These tables live as long as the form instance, so their contents persist between calls.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Dim tbmetas_loja As New DataTable
    Dim tbMetas_vendedor As New DataTable
    Dim tbagrupado_vendedor As New DataTable
    ''' <summary>
    ''' The totals and percentages start at zero and, as fields, keep their values across method
    ''' calls.
    ''' </summary>
    Dim totticket As Decimal = 0
    Dim totpa As Decimal = 0
    Dim totmediapeca As Decimal = 0
    Dim percentualPU As Decimal = 0
    Dim percentualMeta As Decimal = 0
    Private Const CP_NOCLOSE_BUTTON = &H200

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on an explicit dispose that has a designer container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
