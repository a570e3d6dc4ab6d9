' Declares the constructor, disposal override and DataTable fields of a DevExpress XtraForm;
' InitializeComponent runs first so the designer's controls exist before anything else uses the
' form.
Imports LordaNor.Rotinas.TEF
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.ServiceModel.Channels
Imports DevExpress.Utils
Imports DevExpress.XtraSplashScreen
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmCompraXML
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbRepositorio As New DataTable
    ''' <summary>
    ''' Every table starts empty; tbStatus and tbLojas are private, while the others can be reached
    ''' from outside the form.
    ''' </summary>
    Public tbRepositorioEmitente As New DataTable
    Private tbStatus As New DataTable
    Private tbLojas As New DataTable
    Public tbFornecedores As New DataTable
    Public tbParametros As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal and only when the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
