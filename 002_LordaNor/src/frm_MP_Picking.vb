' Declares the fields of a designer-generated DevExpress XtraForm partial class: group and panel
' containers, labels, a PDF viewer and action buttons; no construction or layout happens here.
Imports System.Data.SqlClient
Imports System.ServiceModel.Description
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Data.Helpers
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports RestSharp
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports Google.Apis.Drive.v3

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Typed as the IContainer interface, so any component container can be assigned; the field
    ''' holds Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' assigning a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblmarca03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbltamanho03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl34 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblcor03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbldescricao03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbipado03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblqtd03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents PanelControl46 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these buttons directly, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents cmdAbandonar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPendente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRedireciona As DevExpress.XtraEditors.SimpleButton

End Class
