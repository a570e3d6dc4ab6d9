' A partial portion of a form that holds a set of DataTable fields, builds its controls in the
' constructor, and frees its designer components before releasing the base form.
Imports System.Net.Http


Imports DevExpress.Data.ODataLinq
Imports DevExpress.XtraEditors

Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors.Repository


Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json.Linq
Imports RestSharp
Imports System.ServiceModel.Channels
Imports System.Drawing.Printing
Imports System.Printing
Imports System.Management
Imports System.Text.RegularExpressions.Regex
Imports System.Dynamic
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.Design
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.DataProcessing.InMemoryDataProcessor.GroupIntervalProcessor
Imports DevExpress.XtraReports.Configuration
Imports System.Drawing.Imaging
Imports System.Diagnostics.Eventing.Reader
Imports System.ComponentModel
Imports System.Activities.Expressions
Imports DevExpress.XtraDocumentViewer
Imports DevExpress.XtraCharts.Designer.NativeWizard.Form
Imports MimeTypeMap
Imports System.Web

Imports DevExpress.Export.Xl
Imports DevExpress.Office.Utils
Imports MimeTypeMap.List
Imports DevExpress.XtraPrinting

Imports System.ComponentModel.Composition
Imports System.Windows.Interop

Partial Public Class frmNFE_emissornovo
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbEndereco As New DataTable
    ''' <summary>
    ''' Dim at class level makes these tables private to the form, unlike tbEndereco above. Each
    ''' table starts empty with no columns when the form is created.
    ''' </summary>
    Dim tbRegime As New DataTable
    Dim tbEstado As New DataTable

    Dim tbNFCeDetalhada As New DataTable
    Dim tbLoja As New DataTable
    Dim tbcaixas As New DataTable

    Dim tbNFCeParametros As New DataTable

    Dim tbcontrole As New DataTable

    ''' <summary>
    ''' Field initializers run before this body, so the tables already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the designer added none. disposing is False on the
        ' finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs last so the base form releases its own resources after the child components.
        MyBase.Dispose(disposing)
    End Sub

End Class
