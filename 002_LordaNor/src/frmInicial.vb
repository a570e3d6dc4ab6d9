' Declares the controls and data objects of frmInicial, a DevExpress XtraForm built around the
' ribGeral ribbon. The ribbon holds numbered pages and page groups, bar buttons and drop-down sub
' items, and the form also carries tile items, labels, panels, a picture edit, binding sources and
' typed datasets. Every control field is Friend WithEvents, so a Handles clause on one of these
' names binds to whatever instance the field holds at the time, and assigning a new instance moves
' those handlers to it. Until something assigns them, all of these fields hold Nothing, so
' touching a control before initialization raises a NullReferenceException.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Friend WithEvents ParametrosBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The field type is written as LordaNor.dsLocal because Visual Basic names are
    ''' case-insensitive. Inside this class a bare dsLocal resolves to this field DsLocal, not to
    ''' the type, and the same clash applies to DsLogin, DsCadastros and DsMPAuto below.
    ''' </summary>
    Friend WithEvents DsLocal As LordaNor.dsLocal
    ''' <summary>
    ''' controleBindingSource starts with a lower-case letter while ParametrosBindingSource does
    ''' not. Visual Basic ignores case, so either spelling names the same field, and no other member
    ''' may reuse the name in any casing.
    ''' </summary>
    Friend WithEvents controleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLogin As LordaNor.dsLogin
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    ''' <summary>
    ''' The tile numbers jump (51, 23, 98, 24) and do not follow declaration order, so the suffixes
    ''' say nothing about how many tiles exist or where each one sits.
    ''' </summary>
    Friend WithEvents TileItem51 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem23 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem98 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup24 As DevExpress.XtraEditors.TileGroup
    ''' <summary>
    ''' lblNomeRede and lblVersao are LabelControls, so here the lbl prefix does match the type,
    ''' unlike the rib prefix further down.
    ''' </summary>
    Friend WithEvents lblNomeRede As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblVersao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' fraRodape is a PanelControl, the same type as PanelControl1 and PanelControl3. The fra
    ''' prefix does not mean a different container type.
    ''' </summary>
    Friend WithEvents fraRodape As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' ribGeral is the only RibbonControl declared here. DevExpress bar items belong to the
    ''' ribbon's item collection and reach pages through links inside page groups, so one item can
    ''' appear in several groups or sub items at once.
    ''' </summary>
    Friend WithEvents ribGeral As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Pages 1 to 11 are declared next to groups 1 to 11, but groups 12 to 21 have no page declared
    ''' beside them. Declaration order alone does not show which page owns which group.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage9 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage10 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage11 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a drop-down of links to other bar items, so the numbered BarButtonItems
    ''' around it may sit inside such a sub item instead of directly in a page group.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' cmdLogout and cmdMassaDadosZenmetec are the only bar items here with a cmd prefix. The rest
    ''' have numeric names, so search by type and number when tracing a button to its handler.
    ''' </summary>
    Friend WithEvents cmdLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A repository item holds the editor settings that an edit item uses to build its editor. It
    ''' is not a control placed on the form by itself.
    ''' </summary>
    Friend WithEvents RepositoryItemRibbonSearchEdit1 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarButtonItem59 to 61 are declared before 51 to 58, and 329 comes before 328 further down.
    ''' Field declaration order has no effect on the menus, so reordering or renumbering these lines
    ''' changes nothing the user sees.
    ''' </summary>
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem11 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem65 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem67 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem68 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem12 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem69 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem70 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem71 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem72 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem73 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem74 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem75 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem76 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem13 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem77 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem78 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem14 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' The rib prefix does not fix the control type. ribVendasGrupoZenmetec is a BarButtonItem,
    ''' ribConciliacao is a RibbonPageGroup, ribAtributos is a BarSubItem and ribPersonalizado is a
    ''' RibbonPage, so check the declaration before casting or moving one.
    ''' </summary>
    Friend WithEvents ribVendasGrupoZenmetec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMassaDadosZenmetec As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarSubItem53 and BarButtonItem323 to 329 jump far past the other numbers here, so a suffix
    ''' does not count the items declared in this class.
    ''' </summary>
    Friend WithEvents BarSubItem53 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem323 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem324 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem325 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem326 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem327 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem329 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem328 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' dsAcesso is the only Public field, and it is a plain DataSet, unlike the typed datasets
    ''' above. Its tables and columns are reached by name or index, so a wrong name fails only at
    ''' run time. Any code holding a reference to the form can replace it, and it holds Nothing
    ''' until assigned.
    ''' </summary>
    Public dsAcesso As DataSet
    ''' <summary>
    ''' Dim at class level makes tbControle and tbParametros Private, and this one statement gives
    ''' both of them the DataTable type. Neither is WithEvents, so a Handles clause cannot target
    ''' their events, and both stay Nothing until assigned.
    ''' </summary>
    Dim tbControle, tbParametros As DataTable

    ''' <summary>
    ''' wc_protocolohttp is a Private String with no initializer, so it holds Nothing until code in
    ''' this class assigns it. Check for Nothing before calling String methods on it.
    ''' </summary>
    Private wc_protocolohttp As String

End Class
