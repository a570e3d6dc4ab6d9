' A DevExpress form holding a DataSet and two public DataTables, whose constructor builds the
' designer controls and whose Dispose override releases them before the base form.
Imports MimeTypes
Imports RestSharp
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Partial Public Class frmNFE_Nota
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Dim dsNota As New DataSet
    Dim wl_primeira As Boolean = True

    Dim wl_semaliquotaicms As Boolean = False
    ''' <summary>
    ''' Both public tables share the table name "lista" and start with no columns.
    ''' </summary>
    Public tbListaTransferencia As New DataTable("lista")
    Public tbListaRecebimento As New DataTable("lista")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is set, so the base form always gets its cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
