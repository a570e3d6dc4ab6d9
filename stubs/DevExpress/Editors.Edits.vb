' Stands in for the DevExpress library (not served by any registry): button, popup, date, number, lookup and combo editors of DevExpress.XtraEditors.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ' Text box with side buttons; buttons raise ButtonClick and ButtonPressed.
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly wPainel As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub New()
            Controls.Add(wPainel)
            PropriedadesTrocadas()
        End Sub
        Protected Overrides Sub PropriedadesTrocadas()
            AddHandler Properties.Buttons.CollectionChanged, Sub(s, e)
                                                                 If s Is Properties.Buttons Then MontarBotoes()
                                                             End Sub
            MontarBotoes()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Private Sub MontarBotoes()
            wPainel.Controls.Clear()
            Dim lista = Properties.Buttons.ToList()
            If lista.Count = 0 AndAlso Properties.BotaoPadrao.HasValue Then lista.Add(New EditorButton(Properties.BotaoPadrao.Value))
            For Each eb0 In lista
                If Not eb0.Visible Then Continue For
                ' The default button of a number editor is a pair of up and down buttons.
                Dim pares = If(eb0.Kind = ButtonPredefines.Default, {New EditorButton(ButtonPredefines.SpinUp), New EditorButton(ButtonPredefines.SpinDown)}, {eb0})
                For Each eb In pares
                    Dim b As New Button With {.Text = eb.TextoBotao, .Tag = eb, .Width = If(eb.Width > 0, eb.Width, 20), .Height = Math.Max(18, wInner.Height), .Margin = Padding.Empty, .Padding = Padding.Empty,
                                               .Font = New Font(SystemFonts.DefaultFont.FontFamily, 7.0F),
                                               .Enabled = eb0.Enabled, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Image = eb0.ImageOptions.GetImage()}
                    If b.Text.Length > 3 Then b.AutoSize = True
                    AddHandler b.Click, Sub(s, e) ClicarBotao(CType(CType(s, Control).Tag, EditorButton))
                    wPainel.Controls.Add(b)
                Next
            Next
            wInner.BringToFront()
        End Sub
        Protected Overridable Sub ClicarBotao(eb As EditorButton)
            If Properties.ReadOnly Then Return
            Dim a As New ButtonPressedEventArgs(eb)
            RaiseEvent ButtonPressed(Me, a)
            Properties.RaiseButtonPressed(Me, a)
            RaiseEvent ButtonClick(Me, a)
            Properties.RaiseButtonClick(Me, a)
        End Sub
        Public Sub PerformClick(button As EditorButton)
            ClicarBotao(button)
        End Sub
    End Class

    ' An editor with a drop-down part shown in a ToolStripDropDown.
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Private wPopup As ToolStripDropDown
        Public Event QueryPopUp As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property
        Protected Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function
        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return wPopup IsNot Nothing AndAlso wPopup.Visible
            End Get
        End Property
        Public Overridable Sub ShowPopup()
            If Properties.ReadOnly OrElse IsPopupOpen Then Return
            Dim a As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, a)
            Properties.RaiseQueryPopUp(Me, a)
            If a.Cancel Then Return
            Dim c = CreatePopupControl()
            If c Is Nothing Then Return
            Properties.AppearanceDropDown.ApplyTo(c)
            Dim host As New ToolStripControlHost(c) With {.AutoSize = False, .Size = c.Size, .Margin = Padding.Empty, .Padding = Padding.Empty}
            wPopup = New ToolStripDropDown With {.Padding = Padding.Empty, .AutoSize = True}
            wPopup.Items.Add(host)
            ' In this stub, Closed always reports PopupCloseMode.Normal, even when Escape closed
            ' the drop-down. DevExpress reports the actual close mode, such as Cancel.
            AddHandler wPopup.Closed, Sub(s, e) RaiseEvent Closed(Me, New ClosedEventArgs(PopupCloseMode.Normal))
            wPopup.Show(Me, New Point(0, Height))
            c.Focus()
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' Closing through this method raises no CloseUp in this stub; only FecharPopup raises it.
        ''' DevExpress raises CloseUp on every close, with AcceptValue false when the drop-down is
        ''' cancelled.
        ''' </summary>
        Public Sub ClosePopup()
            If wPopup IsNot Nothing Then wPopup.Close()
        End Sub
        ' Closes the drop-down and takes the value chosen in it.
        Protected Sub FecharPopup(valor As Object)
            Dim a As New CloseUpEventArgs(valor, True)
            RaiseEvent CloseUp(Me, a)
            Properties.RaiseCloseUp(Me, a)
            ClosePopup()
            If a.AcceptValue Then EditValue = a.Value
            GravarVinculos()
            wInner.Focus()
        End Sub
        Protected Overrides Sub ClicarBotao(eb As EditorButton)
            If eb.Kind = ButtonPredefines.Combo OrElse eb.Kind = ButtonPredefines.DropDown Then
                ShowPopup()
            Else
                MyBase.ClicarBotao(eb)
            End If
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down)) Then
                e.Handled = True
                ShowPopup()
            End If
        End Sub
    End Class

    ' Date editor: EditValue is a Date (or Nothing); the drop-down is a month calendar.
    Public Class DateEdit
        Inherits PopupBaseEdit
        Public Event DateTimeChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property
        Public Property DateTime As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent DateTimeChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Function CreatePopupControl() As Control
            Dim m As New MonthCalendar With {.MaxSelectionCount = 1}
            m.Size = New Size(Math.Max(m.SingleMonthSize.Width, 260), Math.Max(m.SingleMonthSize.Height, 210))
            If TypeOf EditValue Is Date Then m.SetDate(CDate(EditValue))
            AddHandler m.DateSelected, Sub(s, e) FecharPopup(e.Start.Date.Add(DateTime.TimeOfDay))
            AddHandler m.KeyDown, Sub(s, e)
                                      If e.KeyCode = Keys.Enter Then FecharPopup(m.SelectionStart.Date)
                                      If e.KeyCode = Keys.Escape Then ClosePopup()
                                  End Sub
            Return m
        End Function
    End Class
    Public Class TimeEdit
        Inherits BaseSpinEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property
        Public Property Time As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
    End Class
    Public Class TimeSpanEdit
        Inherits TimeEdit
    End Class

    ' Number editors: EditValue is a Decimal; up/down buttons and keys step it.
    Public Class BaseSpinEdit
        Inherits ButtonEdit
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            ' TimeEdit derives from BaseSpinEdit but is not a SpinEdit, so the Up and Down keys
            ' never change its value in this stub. DevExpress's TimeEdit steps the time part under
            ' the caret.
            If e.Handled OrElse Properties.ReadOnly OrElse Not TypeOf Me Is SpinEdit Then Return
            If e.KeyCode = Keys.Up Then CType(Me, SpinEdit).Passo(1) : e.Handled = True
            If e.KeyCode = Keys.Down Then CType(Me, SpinEdit).Passo(-1) : e.Handled = True
        End Sub
    End Class
    Public Class SpinEdit
        Inherits BaseSpinEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property
        Public Property Value As Decimal
            Get
                Return ValorDecimal(EditValue)
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
        Friend Sub Passo(sinal As Integer)
            Dim v = Value + sinal * Properties.Increment
            If Properties.MaxValue <> 0 OrElse Properties.MinValue <> 0 Then v = Math.Max(Properties.MinValue, Math.Min(Properties.MaxValue, v))
            Value = v
        End Sub
        Protected Overrides Sub ClicarBotao(eb As EditorButton)
            If eb.Kind = ButtonPredefines.SpinUp OrElse eb.Kind = ButtonPredefines.Plus Then
                Passo(1)
            ElseIf eb.Kind = ButtonPredefines.SpinDown OrElse eb.Kind = ButtonPredefines.Minus Then
                Passo(-1)
            Else
                MyBase.ClicarBotao(eb)
            End If
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "SpinEdit"
            End Get
        End Property
        Friend Shared Function ValorDecimal(v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            Dim d As Decimal
            If TypeOf v Is String Then
                Decimal.TryParse(CStr(v), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d)
                Return d
            End If
            Try
                Return Convert.ToDecimal(v)
            Catch
                Return 0
            End Try
        End Function
    End Class
    Public Class CalcEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property
        Public Property Value As Decimal
            Get
                Return SpinEdit.ValorDecimal(EditValue)
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
        Protected Overrides Sub ClicarBotao(eb As EditorButton)
            ' In this stub, the drop-down button only focuses the text box, so no calculator
            ' appears. DevExpress's CalcEdit opens a calculator drop-down.
            If eb.Kind = ButtonPredefines.Combo OrElse eb.Kind = ButtonPredefines.DropDown Then
                wInner.Focus()
            Else
                MyBase.ClicarBotao(eb)
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Dim t = CType(MyBase.CreateInner(), TextBox)
            t.Multiline = True
            t.ScrollBars = ScrollBars.Vertical
            t.AcceptsReturn = True
            Return t
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        Public Property Lines As String()
            Get
                Return Caixa.Lines
            End Get
            Set(value As String())
                EditValue = String.Join(vbCrLf, value)
            End Set
        End Property
        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Caixa.ScrollBars = Properties.ScrollBars
            Caixa.WordWrap = Properties.WordWrap
        End Sub
    End Class
    ''' <summary>
    ''' MemoExEdit adds nothing here, so it edits its text inline as a multi-line box. DevExpress's
    ''' MemoExEdit shows its memo in a drop-down window.
    ''' </summary>
    Public Class MemoExEdit
        Inherits MemoEdit
    End Class
    Public Class HyperLinkEdit
        Inherits ButtonEdit
        Public Event OpenLink As OpenLinkEventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            ' This stub only raises OpenLink, and only on a double click, and it never opens the
            ' link itself. DevExpress's HyperLinkEdit starts the link when no handler sets
            ' Handled.
            Dim a As New OpenLinkEventArgs(EditValue)
            RaiseEvent OpenLink(Me, a)
            CType(Properties, RepositoryItemHyperLinkEdit).RaiseOpenLink(Me, a)
        End Sub
    End Class

    ' Reads rows and fields of any data source the editors take (DataTable, DataView, BindingSource, lists).
    Friend Module FonteDados
        Function Linhas(fonte As Object) As IList
            If fonte Is Nothing Then Return New ArrayList
            If TypeOf fonte Is DataTable Then Return CType(fonte, DataTable).DefaultView
            If TypeOf fonte Is DataSet Then
                Dim ds = CType(fonte, DataSet)
                Return If(ds.Tables.Count > 0, CType(ds.Tables(0).DefaultView, IList), New ArrayList)
            End If
            If TypeOf fonte Is IListSource Then Return CType(fonte, IListSource).GetList()
            If TypeOf fonte Is IList Then Return CType(fonte, IList)
            If TypeOf fonte Is IEnumerable Then Return New ArrayList(CType(fonte, IEnumerable).Cast(Of Object).ToList())
            Return New ArrayList
        End Function
        Function Campo(item As Object, nome As String) As Object
            If item Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(nome) Then Return item
            If TypeOf item Is DataRowView Then
                Dim r = CType(item, DataRowView)
                If r.Row.Table.Columns.Contains(nome) Then Return r(nome)
                Return Nothing
            End If
            If TypeOf item Is DataRow Then
                Dim r = CType(item, DataRow)
                Return If(r.Table.Columns.Contains(nome), r(nome), Nothing)
            End If
            Dim p = TypeDescriptor.GetProperties(item).Find(nome, True)
            Return If(p IsNot Nothing, p.GetValue(item), Nothing)
        End Function
        Function Campos(fonte As Object) As List(Of String)
            Dim l = Linhas(fonte)
            If TypeOf l Is DataView Then Return CType(l, DataView).Table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToList()
            If TypeOf l Is ITypedList Then Return CType(l, ITypedList).GetItemProperties(Nothing).Cast(Of PropertyDescriptor).Select(Function(p) p.Name).ToList()
            If l.Count > 0 Then Return TypeDescriptor.GetProperties(l(0)).Cast(Of PropertyDescriptor).Select(Function(p) p.Name).ToList()
            Return New List(Of String)
        End Function
    End Module

    ' A list drop-down of data-source rows; EditValue is the ValueMember of the chosen row, the box shows its DisplayMember.
    Public Class LookUpEditBase
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Caixa IsNot Nothing Then
                ' The text box never accepts typed text in this stub; a key press only jumps to a
                ' row by its first letter. DevExpress's LookUpEdit lets the user type in the box
                ' and auto-completes the text.
                Caixa.ReadOnly = True
                If Not Properties.ReadOnly Then Caixa.BackColor = SystemColors.Window
            End If
        End Sub
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = Properties.GetKeyValueByDisplayText(value)
            End Set
        End Property
        ' The data-source row of the current value.
        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function
        Public Property ItemIndex As Integer
            Get
                Return Properties.IndiceDoValor(EditValue)
            End Get
            Set(value As Integer)
                Dim l = FonteDados.Linhas(Properties.DataSource)
                EditValue = If(value >= 0 AndAlso value < l.Count, Properties.ValorDaLinha(l(value)), Nothing)
            End Set
        End Property
        Public ReadOnly Property SelectedText As String
            Get
                Return DisplayText
            End Get
        End Property
        Protected Overrides Function CreatePopupControl() As Control
            Dim l = FonteDados.Linhas(Properties.DataSource)
            Dim lv As New ListView With {.View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False, .Font = Font,
                                         .HeaderStyle = If(Properties.ShowHeader, ColumnHeaderStyle.Nonclickable, ColumnHeaderStyle.None)}
            Dim cols = Properties.ColunasVisiveis()
            For Each c In cols
                lv.Columns.Add(c.Caption, If(c.Width > 0, c.Width, 100))
            Next
            Dim atual = Properties.IndiceDoValor(EditValue)
            For i = 0 To l.Count - 1
                Dim it As New ListViewItem(cols.Select(Function(c) c.Texto(FonteDados.Campo(l(i), c.FieldName))).ToArray()) With {.Tag = l(i)}
                lv.Items.Add(it)
                If i = atual Then it.Selected = True : it.Focused = True
            Next
            Dim larg = Math.Max(Width, If(Properties.PopupWidth > 0, Properties.PopupWidth, 0))
            If cols.Count = 1 Then lv.Columns(0).Width = larg - 24
            Dim alt = lv.Font.Height + 8
            lv.Size = New Size(larg, Math.Min(Math.Max(l.Count, 1), If(Properties.DropDownRows > 0, Properties.DropDownRows, 7)) * alt + If(Properties.ShowHeader, alt + 8, 6))
            If atual >= 0 Then lv.EnsureVisible(atual)
            Dim escolher = Sub()
                               If lv.SelectedItems.Count > 0 Then FecharPopup(Properties.ValorDaLinha(lv.SelectedItems(0).Tag))
                           End Sub
            AddHandler lv.ItemActivate, Sub() escolher()
            AddHandler lv.MouseClick, Sub() escolher()
            AddHandler lv.KeyDown, Sub(s, e)
                                       If e.KeyCode = Keys.Enter Then escolher()
                                       If e.KeyCode = Keys.Escape Then ClosePopup()
                                   End Sub
            Return lv
        End Function
        ' Up and down keys walk the rows; a letter finds the next row whose text starts with it.
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse Properties.ReadOnly Then Return
            Dim n = FonteDados.Linhas(Properties.DataSource).Count
            If e.KeyCode = Keys.Down AndAlso ItemIndex < n - 1 Then ItemIndex += 1 : e.Handled = True
            If e.KeyCode = Keys.Up AndAlso ItemIndex > 0 Then ItemIndex -= 1 : e.Handled = True
            If e.KeyCode = Keys.Delete AndAlso Properties.AllowNullInput <> DefaultBoolean.False Then EditValue = Nothing : e.Handled = True
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Properties.ReadOnly OrElse Char.IsControl(e.KeyChar) Then Return
            Dim l = FonteDados.Linhas(Properties.DataSource)
            Dim ini = ItemIndex
            For k = 1 To l.Count
                Dim i = (ini + k) Mod l.Count
                If Properties.TextoDaLinha(l(i)).StartsWith(e.KeyChar.ToString(), StringComparison.CurrentCultureIgnoreCase) Then
                    ItemIndex = i
                    Exit For
                End If
            Next
            e.Handled = True
        End Sub
    End Class
    Public Class LookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class
    Public Class GridLookUpEditBase
        Inherits LookUpEditBase
    End Class
    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This stub gives SearchLookUpEdit the same ListView drop-down as LookUpEdit, with no search
    ''' box. DevExpress's SearchLookUpEdit shows a grid view with a find panel.
    ''' </summary>
    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

    ' A list drop-down of Properties.Items; EditValue is the chosen item (or the typed text).
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return Properties.IndiceDoValor(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i), EditValue)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Function CreatePopupControl() As Control
            Dim lb As New ListBox With {.IntegralHeight = False, .Font = Font}
            For Each it In Properties.Items
                lb.Items.Add(Properties.GetDisplayText(it))
            Next
            lb.SelectedIndex = SelectedIndex
            lb.Size = New Size(Width, Math.Min(Math.Max(Properties.Items.Count, 1), If(Properties.DropDownRows > 0, Properties.DropDownRows, 7)) * lb.ItemHeight + 6)
            Dim escolher = Sub()
                               If lb.SelectedIndex >= 0 Then FecharPopup(Properties.Items(lb.SelectedIndex))
                           End Sub
            AddHandler lb.MouseClick, Sub() escolher()
            AddHandler lb.KeyDown, Sub(s, e)
                                       If e.KeyCode = Keys.Enter Then escolher()
                                       If e.KeyCode = Keys.Escape Then ClosePopup()
                                   End Sub
            Return lb
        End Function
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse Properties.ReadOnly OrElse e.Alt Then Return
            If e.KeyCode = Keys.Down AndAlso SelectedIndex < Properties.Items.Count - 1 Then SelectedIndex += 1 : e.Handled = True
            If e.KeyCode = Keys.Up AndAlso SelectedIndex > 0 Then SelectedIndex -= 1 : e.Handled = True
        End Sub
    End Class
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property
    End Class

    ' A checked list drop-down; EditValue is the checked values joined by the separator.
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides Function CreatePopupControl() As Control
            Properties.CarregarItens()
            Properties.MarcarPeloValor(EditValue)
            Dim clb As New CheckedListBox With {.CheckOnClick = True, .IntegralHeight = False, .Font = Font}
            For Each it As CheckedListBoxItem In Properties.Items
                clb.Items.Add(it.ToString(), it.CheckState = CheckState.Checked)
            Next
            clb.Size = New Size(Math.Max(Width, 150), Math.Min(Math.Max(Properties.Items.Count, 1), If(Properties.DropDownRows > 0, Properties.DropDownRows, 7)) * (clb.Font.Height + 6) + 8)
            ' In this stub, each check changes EditValue at once, and Enter and Escape both keep
            ' the changes. DevExpress's CheckedComboBoxEdit applies the checks only when its popup
            ' is closed with OK, and Escape discards them.
            AddHandler clb.ItemCheck, Sub(s, e)
                                          Properties.Items(e.Index).CheckState = e.NewValue
                                          BeginInvoke(New MethodInvoker(Sub() EditValue = Properties.ValorMarcado()))
                                      End Sub
            AddHandler clb.KeyDown, Sub(s, e)
                                        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then ClosePopup()
                                    End Sub
            Return clb
        End Function
        Public Overrides Sub RefreshDisplay()
            Properties.MarcarPeloValor(EditValue)
            MyBase.RefreshDisplay()
        End Sub
    End Class
End Namespace
