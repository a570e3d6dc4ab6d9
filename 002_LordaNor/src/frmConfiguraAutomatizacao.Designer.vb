Partial Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private tbParametros As DataTable = New DataTable
    Public tbLoja As System.Data.DataTable = New DataTable
    Public tbLojaTodas As System.Data.DataTable = New DataTable
    Private tbComputadores As System.Data.DataTable = New DataTable("computadores")
    Private tbLojaAtende As System.Data.DataTable = New DataTable
    Private tbLojaTransfere As System.Data.DataTable = New DataTable
    Private tbCanal As System.Data.DataTable = New DataTable("mp_canal")
End Class
