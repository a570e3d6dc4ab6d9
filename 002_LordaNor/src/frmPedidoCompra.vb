Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Data
Imports System.Data.SqlClient
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Newtonsoft.Json
Imports MimeTypeMap
Imports System.Net.Mail
Imports DevExpress.Utils
Imports RestSharp
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedidoCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' Declared WithEvents, so any method of this partial class can handle the column's events
    ''' through a Handles clause; the field stays Nothing until an instance is assigned, and those
    ''' handlers attach at that assignment.
    ''' </summary>
    Friend WithEvents colcod_genero As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates that grid cells use when shown or edited rather than
    ''' standalone controls, so one lookup item can serve more than one column.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcod_categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit12 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents fraMarca As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDescricao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Being Friend, this binding source can be reached from other code in the same assembly, not
    ''' only from this form.
    ''' </summary>
    Friend WithEvents MarcaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdUsar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl3 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A RadioGroup reports the chosen option through its EditValue, and changing it raises
    ''' EditValueChanged for any handler wired with Handles.
    ''' </summary>
    Friend WithEvents optTipoGrade As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn

End Class
