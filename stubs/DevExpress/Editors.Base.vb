' Stands in for the DevExpress library (not served by any registry): base editors of DevExpress.XtraEditors on WinForms controls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class FormIconOptions
        Public Property ShowIcon As Boolean = True
        Public Property Icon As Icon
        ''' <summary>
        ''' Only ShowIcon and Icon reach the window in this stub (see OnLoad). Image and SvgImage
        ''' are kept but never used, unlike DevExpress, which can take them as the form icon.
        ''' </summary>
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As New FormIconOptions
        ''' <summary>
        ''' LookAndFeel is kept but never read in this stub, so a skin does not change how the form
        ''' looks, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
        Private wCarregando As Boolean, wDescartar As Boolean
        Protected Overrides Sub OnLoad(e As EventArgs)
            If Not IconOptions.ShowIcon Then ShowIcon = False
            If IconOptions.Icon IsNot Nothing Then Icon = IconOptions.Icon
            Appearance.ApplyTo(Me)
            wCarregando = True
            Try
                MyBase.OnLoad(e)
            Finally
                wCarregando = False
            End Try
        End Sub
        ' Mono leaves the other windows disabled when a modal form is disposed without being closed,
        ' and ends the program when it is disposed during its Load: that one is closed, and disposed
        ' once ShowDialog has returned. The program ends its screens by disposing them, so that its
        ' default instances (My.Forms) are made anew; a screen closed otherwise (the window's X) is
        ' disposed the same way when ShowDialog returns, or the next ShowDialog (which raises Load
        ' again, as .NET does) would load the old instance a second time. A form shown without
        ' ShowDialog (the main window in Application.Run) closed during its Load is disposed once
        ' Mono has finished showing it.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso wCarregando AndAlso Modal Then Close() : Return
            If disposing AndAlso wCarregando Then wDescartar = True : Return
            If disposing AndAlso Modal AndAlso Visible Then
                Close()
                If Not Visible Then Return
            End If
            MyBase.Dispose(disposing)
        End Sub
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            MyBase.SetVisibleCore(value)
            If wDescartar AndAlso Not Modal AndAlso Not wCarregando Then Dispose()
        End Sub
        Public Shadows Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function
        Public Shadows Function ShowDialog(owner As IWin32Window) As DialogResult
            Dim r = MyBase.ShowDialog(owner)
            If Not IsDisposed Then Dispose()
            Return r
        End Function
    End Class

    ' Base of the stand-in controls: keeps an appearance and applies its font and colours.
    Public Class BaseControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' ToolTip, ToolTipTitle, SuperTip and ToolTipController are only stored here and no tip is
        ''' ever shown. DevExpress shows an editor's ToolTip when the mouse rests on it.
        ''' </summary>
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        ''' <summary>
        ''' Stored but never applied, so the chosen border style changes nothing here. DevExpress
        ''' draws the editor with that border.
        ''' </summary>
        Public Property BorderStyle As BorderStyles
        Protected Overridable Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
        End Sub
        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyAppearance()
        End Sub
    End Class

    ' An editor: keeps EditValue, shows it in an inner WinForms control and raises the change events.
    Public Class BaseEdit
        Inherits BaseControl
        Protected wInner As Control
        Protected wValor As Object
        Protected wAtualizando As Boolean
        Private wProps As RepositoryItem
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event Modified As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.Selectable, True)
            wProps = CreateRepositoryItem()
            wProps.OwnerEdit = Me
            wInner = CreateInner()
            If wInner IsNot Nothing Then
                wInner.Dock = DockStyle.Fill
                Controls.Add(wInner)
                AddHandler wInner.KeyDown, AddressOf inner_KeyDown
                AddHandler wInner.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler wInner.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler wInner.Click, Sub(s, e) OnClick(e)
                AddHandler wInner.DoubleClick, Sub(s, e) OnDoubleClick(e)
                AddHandler wInner.MouseDown, Sub(s, e) OnMouseDown(e)
                AddHandler wInner.MouseUp, Sub(s, e) OnMouseUp(e)
                AddHandler wInner.Validated, Sub(s, e) GravarVinculos()
                ' The editor loses the focus when its box does.
                AddHandler wInner.LostFocus, Sub(s, e)
                                                 Confirmar()
                                                 OnLostFocus(e)
                                             End Sub
                AddHandler wInner.Leave, Sub(s, e)
                                             Confirmar()
                                             RefreshDisplay()
                                             GravarVinculos()
                                         End Sub
            End If
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function
        Protected Overridable Function CreateInner() As Control
            Return Nothing
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return wProps
            End Get
        End Property
        ' Takes the settings (and their event handlers) of a grid column's repository item.
        Friend Sub TrocarPropriedades(item As RepositoryItem)
            wProps = item
            item.OwnerEdit = Me
            PropriedadesTrocadas()
            If IsHandleCreated Then ApplyProperties()
        End Sub
        Protected Overridable Sub PropriedadesTrocadas()
        End Sub
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return [GetType]().Name
            End Get
        End Property
        Public Property EnterMoveNextControl As Boolean
        Public Property IsModified As Boolean
        Public Property OldEditValue As Object
        Public Property MenuManager As Object

        Public Property EditValue As Object
            Get
                Return wValor
            End Get
            Set(value As Object)
                If Object.Equals(value, wValor) Then
                    RefreshDisplay()
                    Return
                End If
                Dim a As New ChangingEventArgs(wValor, value)
                OnEditValueChanging(a)
                If a.Cancel Then
                    RefreshDisplay()
                    Return
                End If
                OldEditValue = wValor
                wValor = a.NewValue
                RefreshDisplay()
                OnEditValueChanged()
            End Set
        End Property
        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            wProps.RaiseEditValueChanging(Me, e)
        End Sub
        Protected Overridable Sub OnEditValueChanged()
            IsModified = True
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            wProps.RaiseEditValueChanged(Me, EventArgs.Empty)
            MyBase.OnTextChanged(EventArgs.Empty)
        End Sub

        ' The text shown for the current value.
        Public Overridable ReadOnly Property DisplayText As String
            Get
                Dim t = wProps.GetDisplayText(wValor)
                Dim a As New CustomDisplayTextEventArgs(wValor, t)
                RaiseEvent CustomDisplayText(Me, a)
                Return a.DisplayText
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
        ' Puts the value into the inner control.
        Public Overridable Sub RefreshDisplay()
            If wInner Is Nothing Then Return
            wAtualizando = True
            Try
                Dim t = DisplayText
                If wInner.Text <> t Then wInner.Text = t
            Finally
                wAtualizando = False
            End Try
        End Sub
        ' Settings of Properties are put on the inner control.
        Public Overridable Sub ApplyProperties()
            wProps.Appearance.ApplyTo(If(wInner, CType(Me, Control)))
            Appearance.ApplyTo(If(wInner, CType(Me, Control)))
            If wInner IsNot Nothing Then wInner.Enabled = Not wProps.ReadOnly OrElse TypeOf wInner Is TextBoxBase
            If TypeOf wInner Is TextBoxBase Then CType(wInner, TextBoxBase).ReadOnly = wProps.ReadOnly
            RefreshDisplay()
        End Sub
        Protected Overrides Sub ApplyAppearance()
            ApplyProperties()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyProperties()
        End Sub
        Private wPassandoFoco As Boolean
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If wInner Is Nothing OrElse Not wInner.CanFocus Then Return
            wPassandoFoco = True
            Try
                wInner.Focus()
            Finally
                wPassandoFoco = False
            End Try
        End Sub
        ' Handing the focus on to its own box is not leaving the editor.
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If Not wPassandoFoco Then MyBase.OnLostFocus(e)
        End Sub
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            If wInner IsNot Nothing Then wInner.Enabled = Enabled
        End Sub

        ' Takes the typed text as the value (editors that convert it only when leaving).
        Protected Overridable Sub Confirmar()
        End Sub
        Private Sub inner_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then Confirmar()
            OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso Not e.Shift AndAlso Parent IsNot Nothing Then
                e.SuppressKeyPress = True
                GravarVinculos()
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub
        ' Writes the value to the data bindings of this editor.
        Protected Sub GravarVinculos()
            For Each b As Binding In DataBindings
                Try
                    b.WriteValue()
                Catch
                End Try
            Next
        End Sub
        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            wProps.RaiseKeyDown(Me, e)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            wProps.RaiseKeyPress(Me, e)
        End Sub
        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            wProps.RaiseKeyUp(Me, e)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            wProps.RaiseClick(Me, e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            wProps.RaiseLeave(Me, e)
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            wProps.RaiseValidating(Me, e)
        End Sub
        Public Property [ReadOnly] As Boolean
            Get
                Return wProps.ReadOnly
            End Get
            Set(value As Boolean)
                wProps.ReadOnly = value
            End Set
        End Property
    End Class

    ' Text box editor.
    Public Class TextEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Dim t As New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            AddHandler t.TextChanged, AddressOf inner_TextChanged
            Return t
        End Function
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = Properties.ParseEditValue(If(value, ""))
            End Set
        End Property
        Protected ReadOnly Property Caixa As TextBox
            Get
                Return TryCast(wInner, TextBox)
            End Get
        End Property
        Private Sub inner_TextChanged(sender As Object, e As EventArgs)
            If wAtualizando Then Return
            AplicarMascara()
            If Not Properties.ConverteAoDigitar Then Return
            Confirmar()
        End Sub
        ' A RegEx mask of single characters and fixed literals ("\d\d\d\d\d\-\d\d\d"): the typed characters
        ' take their places and the literals between them are filled in, as the mask does while typing.
        Private Sub AplicarMascara()
            If Properties.Mask.MaskType <> Mask.MaskType.RegEx OrElse Caixa Is Nothing Then Return
            Dim posicoes = Properties.Mask.Posicoes()
            If posicoes Is Nothing Then Return
            Dim texto = Caixa.Text, saida As New Text.StringBuilder, i = 0
            For Each p In posicoes
                If i >= texto.Length Then Exit For
                If p.Literal IsNot Nothing Then
                    saida.Append(p.Literal)
                    If texto(i) = p.Literal Then i += 1
                Else
                    While i < texto.Length AndAlso Not p.Classe.IsMatch(texto(i))
                        i += 1
                    End While
                    If i >= texto.Length Then Exit For
                    saida.Append(texto(i))
                    i += 1
                End If
            Next
            Dim t = saida.ToString().TrimEnd()
            If t = texto Then Return
            wAtualizando = True
            Try
                Caixa.Text = t
                Caixa.SelectionStart = t.Length
            Finally
                wAtualizando = False
            End Try
        End Sub
        Protected Overrides Sub Confirmar()
            If Caixa Is Nothing OrElse Caixa.ReadOnly OrElse wInner.Text = DisplayText Then Return
            Dim v = Properties.ParseEditValue(wInner.Text)
            wAtualizando = True
            Try
                EditValue = v
            Finally
                wAtualizando = False
            End Try
        End Sub
        Public Overrides Sub RefreshDisplay()
            If wAtualizando AndAlso wInner IsNot Nothing AndAlso wInner.Focused Then Return
            MyBase.RefreshDisplay()
        End Sub
        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim t = Caixa
            If t Is Nothing Then Return
            ' In this stub a MaxLength of 0 gives the WinForms limit of 32767 characters. In
            ' DevExpress, 0 means no limit.
            t.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            If Properties.PasswordChar <> Nothing Then t.PasswordChar = Properties.PasswordChar
            If Properties.UseSystemPasswordChar Then t.UseSystemPasswordChar = True
            t.CharacterCasing = Properties.CharacterCasing
            Select Case Properties.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center : t.TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : t.TextAlign = HorizontalAlignment.Right
            End Select
            ' DisableTextEditor and HideTextEditor both only make the box read-only here.
            ' DevExpress hides the text box for HideTextEditor.
            t.ReadOnly = Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
        End Sub
        Public Sub SelectAll()
            Caixa?.SelectAll()
        End Sub
        Public Overloads Sub [Select](start As Integer, length As Integer)
            Caixa?.Select(start, length)
        End Sub
        Public Property SelectionStart As Integer
            Get
                Return If(Caixa?.SelectionStart, 0)
            End Get
            Set(value As Integer)
                If Caixa IsNot Nothing Then Caixa.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Return If(Caixa?.SelectionLength, 0)
            End Get
            Set(value As Integer)
                If Caixa IsNot Nothing Then Caixa.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Return If(Caixa?.SelectedText, "")
            End Get
            Set(value As String)
                If Caixa IsNot Nothing Then Caixa.SelectedText = value
            End Set
        End Property
        Public Sub DeselectAll()
            Caixa?.DeselectAll()
        End Sub
        Public Sub Copy()
            Caixa?.Copy()
        End Sub
        Public Sub Paste()
            Caixa?.Paste()
        End Sub
        Public Sub Cut()
            Caixa?.Cut()
        End Sub
        Public Sub ScrollToCaret()
            Caixa?.ScrollToCaret()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Flat
        HotFlat
        UltraFlat
        Simple
        Office2003
        Style3D
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum
    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class
    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)
    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Handled As Boolean
    End Class
    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, displayText As String)
            Me.Value = value : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class
    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)
    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ' Settings of an editor; a grid column keeps one to show and edit its cells.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private wReadOnly As Boolean
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Changed()
        End Sub
        Public Property OwnerEdit As BaseEdit
        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property NullText As String = ""
        ''' <summary>
        ''' AllowNullInput and EditFormat are stored but never consulted by these editors, so the
        ''' text always comes from DisplayFormat. DevExpress uses EditFormat while the editor is
        ''' being edited.
        ''' </summary>
        Public Property AllowNullInput As DefaultBoolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property [ReadOnly] As Boolean
            Get
                Return wReadOnly
            End Get
            Set(value As Boolean)
                wReadOnly = value : Changed()
            End Set
        End Property
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return [GetType]().Name.Replace("RepositoryItem", "")
            End Get
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Public Sub RaiseKeyUp(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub
        Public Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Public Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Public Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub
        Public Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Public Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Public Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub

        ' Tells the owning editor that its settings changed.
        Protected Sub Changed()
            If OwnerEdit IsNot Nothing AndAlso OwnerEdit.IsHandleCreated Then OwnerEdit.ApplyProperties()
        End Sub
        ' The text shown for a value.
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Return DisplayFormat.GetDisplayText(value)
        End Function
        ''' <summary>
        ''' The format argument is ignored in this stub and DisplayFormat is used instead.
        ''' DevExpress formats the value with the FormatInfo it is given.
        ''' </summary>
        Public Function GetDisplayText(format As FormatInfo, value As Object) As String
            Return GetDisplayText(value)
        End Function
        ' Makes a working editor that uses these settings (for the cells of a grid).
        ' Copies the settings of another item.
        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing Then Return
            wReadOnly = item.ReadOnly
            NullText = item.NullText
            Appearance.Assign(item.Appearance)
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub
        ''' <summary>
        ''' Empty here, so settings that call Changed still reach the editor one by one. DevExpress
        ''' holds the updates back until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            Changed()
        End Sub
        Friend Function ParseValue(value As Object) As Object
            Dim a As New ConvertEditValueEventArgs(value)
            RaiseEvent ParseEditValue(Me, a)
            Return a.Value
        End Function
    End Class

    Partial Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private wMax As Integer
        Private wPwd As Char
        Public Property MaxLength As Integer
            Get
                Return wMax
            End Get
            Set(value As Integer)
                wMax = value : Changed()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return wPwd
            End Get
            Set(value As Char)
                wPwd = value : Changed()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
        Public Property CharacterCasing As CharacterCasing
        Public Property TextEditStyle As TextEditStyles
        ''' <summary>
        ''' AutoComplete, UseMaskAsDisplayFormat, BeepOnError and HideSelection are kept but never
        ''' put on the box, so they change nothing here, unlike DevExpress.
        ''' </summary>
        Public Property AutoComplete As Boolean
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property HideSelection As Boolean = True
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim t = TryCast(item, RepositoryItemTextEdit)
            If t Is Nothing Then Return
            ' UseSystemPasswordChar and the settings stored below it are not copied, unlike
            ' DevExpress, whose Assign copies them too.
            wMax = t.MaxLength : wPwd = t.PasswordChar : CharacterCasing = t.CharacterCasing : TextEditStyle = t.TextEditStyle
        End Sub
    End Class
End Namespace
