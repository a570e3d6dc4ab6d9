Partial Class frmValeTroca
    Inherits DevExpress.XtraEditors.XtraForm

    Public tbVale As New DataTable
    Public tbLoja As New DataTable
    Dim tbUsuario As New DataTable
    Public tbStatus As New DataTable, tbParametros As New DataTable
    Dim tbSimNao As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release managed components only on explicit disposal; the container stays Nothing when
        ' the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This always runs, so the base form frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
End Class
