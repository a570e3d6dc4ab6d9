' Declares the form's shared table state, both typed dsConciliacao tables and plain DataTables,
' plus a constructor that builds the designer controls.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Data.DataSetExtensions
Imports RestSharp
Imports Newtonsoft.Json.Linq

Partial Public Class frmCO_LeituraArquivo
    Public dsTabelas As New DataSet
    Public tbArquivos As New DataTable
    Dim tbArquivo As New dsConciliacao.co_arquivoDataTable
    Dim tbTransacao As New dsConciliacao.co_transacaoDataTable
    Dim tbParcelas As New dsConciliacao.co_parcelasDataTable
    Dim tbAdm As New DataTable
    Dim wn_lojaarquivo As Integer
    Dim wl_mensagemloja As Boolean

    ''' <summary>
    ''' Runs InitializeComponent so the designer controls exist before any other use of the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
