Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel

Partial Public Class frmInventario
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim tbcor As New DataTable
    Dim tbtamanho As New DataTable
    Dim tbgrupo As New DataTable
    Dim tbmarca As New DataTable
    Dim tbCategoria As New DataTable
    Dim tbModelos_com_estoque As New DataTable
    Public tbParametros As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer;
        ' components stays Nothing when the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the form's own resources are still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
