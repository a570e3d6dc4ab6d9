Partial Public Class frmClientesPerfil
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    ''' <summary>
    ''' These initializers run before InitializeComponent, so the tables already exist during
    ''' designer setup.
    ''' </summary>
    Public dsTabelas As DataSet = New DataSet()
    Public tbClientes As DataTable = New DataTable()
    Private tbMeses As DataTable = New DataTable()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container components, so this check
        ' avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
