' Holds the picking form's shared state (a DataSet, ten link strings that start empty and three
' Boolean fields that start False), a constructor that builds the designer controls, and a Dispose
' override that releases the component container.
Imports System.ServiceModel.Channels
Imports RestSharp
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI

Partial Public Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsTabelas As New DataSet
    Dim wc_link01 As String = ""
    Dim wc_link02 As String = ""
    Dim wc_link03 As String = ""
    Dim wc_link04 As String = ""
    Dim wc_link05 As String = ""
    Dim wc_link06 As String = ""
    Dim wc_link07 As String = ""
    Dim wc_link08 As String = ""
    Dim wc_link09 As String = ""
    Dim wc_link10 As String = ""
    Dim wl_imprimepostagem As Boolean = False
    Dim wl_imprimenfe As Boolean = False
    Dim wl_mudastatus As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so the check avoids a null reference on
        ' disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, including when disposing is False.
        MyBase.Dispose(disposing)
    End Sub
End Class
