Imports DevExpress.XtraEditors.Filtering

Partial Public Class frmCDESC_GerarCupom
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsTabelas As New DataSet
    Public tbClientes As New DataTable
    Dim tbMeses As New DataTable
    Dim tbQtdSMS As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only on an explicit Dispose call; components stays Nothing until something assigns it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
