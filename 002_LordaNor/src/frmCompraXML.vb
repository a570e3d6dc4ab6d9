' Declares the designer-side members of a DevExpress XtraForm: a spin editor, a button and bar
' menu items, all WithEvents so that Handles clauses in the partial class can bind to their
' events, plus one string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCompraXML
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents spNota As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLimpar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Dim at class level makes this a Private instance field, which stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Dim wc_ultimachaveacessoselecionada As String

End Class
