' Stands in for the DevExpress library (not served by any registry): editor settings (repository items), editor buttons and masks of DevExpress.XtraEditors.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        [Default] = -1
        Glyph
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Undo
        Redo
        Search
        Clear
        Separator
        Delete
        DropDown
        Ellipsis
        SpinUp
        SpinDown
        SpinLeft
        SpinRight
        Combo
        MRU
        Repair
    End Enum
    Public Class EditorButtonImageOptions
        Inherits ImageOptionsBase
        Public Property Alignment As HorzAlignment
    End Class
    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.Kind = kind : Me.Caption = caption
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, isLeft As Boolean, isDefaultButton As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            ' The four appearance arguments and toolTipAnchor are dropped here, while the
            ' DevExpress constructor applies them to the button.
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.IsLeft = isLeft : Me.IsDefaultButton = isDefaultButton
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property IsDefaultButton As Boolean
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property Shortcut As KeyShortcut
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Index As Integer
        ' The text the WinForms button shows.
        Friend ReadOnly Property TextoBotao As String
            Get
                ' DevExpress draws a glyph image for each predefined kind; this stub shows a short
                ' text instead, and a kind with no text here (Glyph, Separator, Repair) shows
                ' nothing when an image is set, otherwise "...".
                If Caption <> "" Then Return Caption
                Select Case Kind
                    Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.MRU, ButtonPredefines.SpinDown : Return "v"
                    Case ButtonPredefines.Up, ButtonPredefines.SpinUp, ButtonPredefines.Default : Return "^"
                    Case ButtonPredefines.Delete, ButtonPredefines.Clear, ButtonPredefines.Close : Return "x"
                    Case ButtonPredefines.Ellipsis : Return "..."
                    Case ButtonPredefines.Plus : Return "+"
                    Case ButtonPredefines.Minus : Return "-"
                    Case ButtonPredefines.OK : Return "OK"
                    Case ButtonPredefines.Search : Return "?"
                    Case ButtonPredefines.Redo, ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                    Case ButtonPredefines.Undo, ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                End Select
                Return If(ImageOptions.GetImage() IsNot Nothing, "", "...")
            End Get
        End Property
    End Class
    Public Class EditorButtonCollection
        Inherits ListaAvisada(Of EditorButton)
        Public Overloads Function Add(kind As ButtonPredefines) As EditorButton
            Dim b As New EditorButton(kind)
            Add(b)
            Return b
        End Function
        Public ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(b) b.Visible)
            End Get
        End Property
    End Class
    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
    Public Enum PopupCloseMode
        Normal
        Cancel
        Immediate
        ButtonClick
        CloseUpKey
    End Enum
    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, acceptValue As Boolean)
            Me.Value = value : Me.AcceptValue = acceptValue
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean
        Public Property CloseMode As PopupCloseMode
    End Class
    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)
    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Sub New(closeMode As PopupCloseMode)
            Me.CloseMode = closeMode
        End Sub
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class
    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)
    Public Class OpenLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As Object)
            EditValue = link
        End Sub
        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer)
            Me.FieldName = fieldName : Caption = fieldName : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Data.ColumnSortOrder)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, sortOrder)
            Me.AllowSort = allowSort
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean
        Friend Function Texto(v As Object) As String
            Return New FormatInfo With {.FormatType = FormatType, .FormatString = FormatString}.GetDisplayText(v)
        End Function
    End Class
    Public Class LookUpColumnInfoCollection
        Inherits ListaAvisada(Of LookUpColumnInfo)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Overloads Sub Add(fieldName As String, caption As String)
            Add(New LookUpColumnInfo(fieldName, caption))
        End Sub
        Public ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(c) c.Visible)
            End Get
        End Property
    End Class

    Public Class ComboBoxItemCollection
        Inherits ListaAvisada(Of Object)
        Public Overloads Sub AddRange(items As Object())
            MyBase.AddRange(items)
        End Sub
    End Class
    Public Class ComboBoxItem
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class
    Public Class ImageComboBoxItem
        Inherits ComboBoxItem
        Public Sub New()
            MyBase.New(Nothing)
        End Sub
        Public Sub New(description As String, value As Object)
            MyBase.New(value)
            Me.Description = description
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.New(description, value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
    Public Class ImageComboBoxItemCollection
        Inherits ComboBoxItemCollection
        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub
    End Class
    Public Class CheckedListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.New(value, description)
            Me.CheckState = checkState
        End Sub
        Public Sub New(value As Object, checkState As CheckState)
            Me.Value = value : Me.CheckState = checkState
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : CheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            Return If(Description, Convert.ToString(Value))
        End Function
    End Class
    Public Class CheckedListBoxItemCollection
        Inherits ListaAvisada(Of CheckedListBoxItem)
        Public Overloads Sub Add(value As Object)
            Add(New CheckedListBoxItem(value))
        End Sub
        Public Overloads Sub Add(value As Object, description As String)
            Add(New CheckedListBoxItem(value, description))
        End Sub
        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            Add(New CheckedListBoxItem(value, isChecked))
        End Sub
        Public Overloads Sub Add(value As Object, description As String, checkState As CheckState, enabled As Boolean)
            Add(New CheckedListBoxItem(value, description, checkState) With {.Enabled = enabled})
        End Sub
        Public Overloads Sub AddRange(items As CheckedListBoxItem())
            MyBase.AddRange(items)
        End Sub
        Public Function GetCheckedValues() As List(Of Object)
            Return Me.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.Value).ToList()
        End Function
    End Class
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum
    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum
    Public Enum CheckStyles
        Standard
        Radio
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        TimeSpan
        DateOnly
        TimeOnly
    End Enum
    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As CultureInfo
        ' A number mask: "n0", "n2", "c", "f2", "d"... given with a numeric or an unset mask type.
        Friend ReadOnly Property Numerica As Boolean
            Get
                ' DevExpress treats MaskType.None as no mask at all; here an unset type with an
                ' EditMask such as "n2" or "c" still counts as numeric, so GetDisplayText formats
                ' with it.
                If MaskType = MaskType.Numeric Then Return True
                Return MaskType = MaskType.None AndAlso EditMask <> "" AndAlso Text.RegularExpressions.Regex.IsMatch(EditMask, "^[nNcCfFpP]\d*$")
            End Get
        End Property
        Friend ReadOnly Property DeData As Boolean
            Get
                Return MaskType = MaskType.DateTime OrElse MaskType = MaskType.DateTimeAdvancingCaret OrElse MaskType = MaskType.DateOnly
            End Get
        End Property
        ' One place of a RegEx mask: a fixed character, or a class that one typed character must match.
        Friend Class Posicao
            Public Literal As Char?
            Public Classe As Text.RegularExpressions.Regex
        End Class
        ' The places of a mask made only of single characters (\d, [A-Z0-9], with {n}) and literals;
        ' Nothing for any other expression (groups, alternatives, optional parts).
        Friend Function Posicoes() As List(Of Posicao)
            ' DevExpress RegEx masks accept full expressions; here only the listed forms are read.
            ' Example: "\d{3}-[A-Z]" gives three places matching \d, a literal '-', and one place
            ' matching [A-Z]; an escaped "\-" also gives a literal '-'.
            Dim l As New List(Of Posicao)
            Dim m = Text.RegularExpressions.Regex.Match(EditMask, "\G(?:(\\[dDwW]|\[[^\]]+\])(?:\{(\d+)\})?|\\([^dDwWsSbB])|([^\\\[\](){}|?*+^$.]))")
            Dim fim = 0
            While m.Success AndAlso m.Length > 0
                If m.Groups(1).Success Then
                    Dim classe As New Text.RegularExpressions.Regex("^" & m.Groups(1).Value & "$")
                    For n = 1 To If(m.Groups(2).Success, CInt(m.Groups(2).Value), 1)
                        l.Add(New Posicao With {.Classe = classe})
                    Next
                Else
                    l.Add(New Posicao With {.Literal = If(m.Groups(3).Success, m.Groups(3).Value, m.Groups(4).Value)(0)})
                End If
                fim = m.Index + m.Length
                m = m.NextMatch()
            End While
            If fim <> EditMask.Length OrElse l.Count = 0 Then Return Nothing
            Return l
        End Function
    End Class
    ' Settings given by name, as the designer writes them: "mask", "MaskManagerType", "useAdvancingCaret"...
    Public Class MaskSettings
        Private ReadOnly wMask As MaskProperties
        Private ReadOnly wValores As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub New(mask As MaskProperties)
            wMask = mask
        End Sub
        Public Sub [Set](name As String, value As Object)
            wValores(name) = value
            ' Only "mask" and MaskManagerType change MaskProperties here; other names, such as
            ' useAdvancingCaret, are only stored for Get, and a TimeSpanMaskManager type leaves
            ' MaskType as it was, whereas DevExpress's mask settings drive its mask manager.
            If String.Equals(name, "mask", StringComparison.OrdinalIgnoreCase) Then wMask.EditMask = Convert.ToString(value)
            If String.Equals(name, "MaskManagerType", StringComparison.OrdinalIgnoreCase) AndAlso TypeOf value Is Type Then
                Dim t = CType(value, Type)
                If t Is GetType(Data.Mask.DateTimeMaskManager) Then wMask.MaskType = MaskType.DateTime
                If t Is GetType(Data.Mask.NumericMaskManager) Then wMask.MaskType = MaskType.Numeric
                If t Is GetType(Data.Mask.RegExpMaskManager) Then wMask.MaskType = MaskType.RegEx
            End If
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            wValores.TryGetValue(name, v)
            Return v
        End Function
    End Class
End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>
    ''' These are empty classes here, used only as types that MaskSettings.Set compares; in
    ''' DevExpress the mask managers hold the editing logic.
    ''' </summary>
    Public Class MaskManager
    End Class
    Public Class DateTimeMaskManager
        Inherits MaskManager
    End Class
    Public Class NumericMaskManager
        Inherits MaskManager
    End Class
    Public Class RegExpMaskManager
        Inherits MaskManager
    End Class
    Public Class TimeSpanMaskManager
        Inherits MaskManager
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Partial Public Class RepositoryItemTextEdit
        Public ReadOnly Property Mask As New MaskProperties
        Public Property EditMask As String
            Get
                Return Mask.EditMask
            End Get
            Set(value As String)
                Mask.EditMask = value
            End Set
        End Property
        Private wMaskSettings As MaskSettings
        Public ReadOnly Property MaskSettings As MaskSettings
            Get
                If wMaskSettings Is Nothing Then wMaskSettings = New MaskSettings(Mask)
                Return wMaskSettings
            End Get
        End Property
        ' Values are turned into numbers or dates while typing only for number masks.
        Public Overridable ReadOnly Property ConverteAoDigitar As Boolean
            Get
                Return Not Mask.DeData
            End Get
        End Property
        Protected Overridable ReadOnly Property ValorNumerico As Boolean
            Get
                Return Mask.Numerica
            End Get
        End Property
        Protected Overridable ReadOnly Property ValorData As Boolean
            Get
                Return Mask.DeData
            End Get
        End Property
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            If DisplayFormat.FormatString = "" Then
                ' DevExpress formats with the edit mask only when UseMaskAsDisplayFormat is set;
                ' this stub ignores that property and uses a numeric EditMask as the format
                ' whenever DisplayFormat has none, so 12.5 with mask "n2" shows "12.50" in the
                ' current culture.
                If ValorNumerico AndAlso Mask.EditMask <> "" AndAlso IsNumeric(value) Then Return CDec(value).ToString(Mask.EditMask)
                If TypeOf value Is Date Then Return CDate(value).ToString(If(Mask.EditMask <> "" AndAlso Mask.DeData AndAlso Mask.EditMask.Length > 1, Mask.EditMask, "d"))
            End If
            Return MyBase.GetDisplayText(value)
        End Function
        ''' <summary>
        ''' Unlike DevExpress, whose ParseEditValue takes an object and returns
        ''' ConvertEditValueEventArgs, this takes the typed text and returns the value; blank text
        ''' gives Nothing and unparsable text keeps the owner editor's current EditValue before
        ''' ParseValue runs.
        ''' </summary>
        Public Overridable Function ParseEditValue(texto As String) As Object
            Dim v As Object = texto
            If ValorNumerico Then
                Dim d As Decimal
                If texto.Trim() = "" Then
                    v = Nothing
                ElseIf Decimal.TryParse(texto, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                    v = d
                Else
                    v = OwnerEdit?.EditValue
                End If
            ElseIf ValorData Then
                Dim d As Date
                If texto.Trim() = "" Then
                    v = Nothing
                ElseIf Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                    v = d
                Else
                    v = OwnerEdit?.EditValue
                End If
            End If
            Return ParseValue(v)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        ''' <summary>
        ''' This starts empty here, while a DevExpress button edit gets one default button on
        ''' creation; BotaoPadrao names the kind used when the collection has none.
        ''' </summary>
        Public ReadOnly Property Buttons As New EditorButtonCollection
        ' The button an editor shows when the designer gave none.
        Public Overridable ReadOnly Property BotaoPadrao As ButtonPredefines?
            Get
                Return ButtonPredefines.Ellipsis
            End Get
        End Property
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
    End Class
    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Overrides ReadOnly Property BotaoPadrao As ButtonPredefines?
            Get
                Return ButtonPredefines.Combo
            End Get
        End Property
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property PopupFormMinSize As Size
        Public Property CloseUpKey As KeyShortcut
        Public Property AllowDropDownWhenReadOnly As DefaultBoolean
        Public Event QueryPopUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Sub RaiseQueryPopUp(sender As Object, e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub
        Public Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
    End Class
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            Mask.MaskType = MaskType.DateTime
        End Sub
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As Date
        Public Property MaxValue As Date
        Protected Overrides ReadOnly Property ValorData As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides ReadOnly Property ConverteAoDigitar As Boolean
            Get
                Return False
            End Get
        End Property
    End Class
    Public Class RepositoryItemBaseSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Overrides ReadOnly Property BotaoPadrao As ButtonPredefines?
            Get
                Return ButtonPredefines.Default
            End Get
        End Property
    End Class
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemBaseSpinEdit
        Public Overrides Function GetDisplayText(value As Object) As String
            If TypeOf value Is Date AndAlso DisplayFormat.FormatString = "" Then Return CDate(value).ToString("T")
            Return MyBase.GetDisplayText(value)
        End Function
        Public Overrides Function ParseEditValue(texto As String) As Object
            Dim d As Date
            If Date.TryParse(texto, d) Then Return d
            Return If(texto.Trim() = "", Nothing, OwnerEdit?.EditValue)
        End Function
        Public Overrides ReadOnly Property ConverteAoDigitar As Boolean
            Get
                Return False
            End Get
        End Property
    End Class
    Public Class RepositoryItemTimeSpanEdit
        Inherits RepositoryItemTimeEdit
    End Class
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemBaseSpinEdit
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
        Public Property Increment As Decimal = 1
        Protected Overrides ReadOnly Property ValorNumerico As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Protected Overrides ReadOnly Property ValorNumerico As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property AcceptsReturn As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
    End Class
    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Overrides ReadOnly Property BotaoPadrao As ButtonPredefines?
            Get
                Return Nothing
            End Get
        End Property
        Public Property SingleClick As Boolean
        Public Property Caption As String
        Public Event OpenLink As OpenLinkEventHandler
        Public Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
    End Class

    ' Rows come from DataSource; the value of a row is its ValueMember field, its text the DisplayMember field.
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private wFonte As Object
        Private wDisplay As String = ""
        Private wValue As String = ""
        Public Property DataSource As Object
            Get
                Return wFonte
            End Get
            Set(value As Object)
                wFonte = value : Changed()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return wDisplay
            End Get
            Set(value As String)
                wDisplay = If(value, "") : Changed()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return wValue
            End Get
            Set(value As String)
                wValue = If(value, "") : Changed()
            End Set
        End Property
        Public Property DropDownRows As Integer = 7
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property PopupWidth As Integer
        Public Property ImmediatePopup As Boolean
        Friend Overridable Function ColunasVisiveis() As List(Of LookUpColumnInfo)
            Return New List(Of LookUpColumnInfo) From {New LookUpColumnInfo(DisplayMember, DisplayMember)}
        End Function
        Friend Function ValorDaLinha(linha As Object) As Object
            Return FonteDados.Campo(linha, ValueMember)
        End Function
        Friend Function TextoDaLinha(linha As Object) As String
            Return Convert.ToString(FonteDados.Campo(linha, If(DisplayMember <> "", DisplayMember, ValueMember)))
        End Function
        Friend Function IndiceDoValor(valor As Object) As Integer
            If valor Is Nothing OrElse IsDBNull(valor) Then Return -1
            Dim l = FonteDados.Linhas(DataSource)
            For i = 0 To l.Count - 1
                If RadioGroupItemCollection.ValoresIguais(ValorDaLinha(l(i)), valor) Then Return i
            Next
            Return -1
        End Function
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i = IndiceDoValor(keyValue)
            Return If(i >= 0, FonteDados.Linhas(DataSource)(i), Nothing)
        End Function
        Public Function GetKeyValueByDisplayText(displayText As String) As Object
            For Each r In FonteDados.Linhas(DataSource)
                If String.Equals(TextoDaLinha(r), displayText, StringComparison.CurrentCultureIgnoreCase) Then Return ValorDaLinha(r)
            Next
            Return Nothing
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Dim r = GetDataSourceRowByKeyValue(value)
            If r Is Nothing Then Return NullText
            Return TextoDaLinha(r)
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEditBase)
            If l Is Nothing Then Return
            ' Copies only these members besides the base ones, assigning the fields directly so
            ' Changed is not called; ShowFooter, PopupWidth and ImmediatePopup are not copied,
            ' whereas DevExpress's Assign copies the item's settings.
            wFonte = l.DataSource : wDisplay = l.DisplayMember : wValue = l.ValueMember : DropDownRows = l.DropDownRows : ShowHeader = l.ShowHeader
        End Sub
    End Class
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Sub PopulateColumns()
            Columns.Clear()
            For Each c In FonteDados.Campos(DataSource)
                Columns.Add(New LookUpColumnInfo(c, c))
            Next
        End Sub
        Friend Overrides Function ColunasVisiveis() As List(Of LookUpColumnInfo)
            Dim l = Columns.Where(Function(c) c.Visible).ToList()
            Return If(l.Count > 0, l, MyBase.ColunasVisiveis())
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEdit)
            If l IsNot Nothing Then Columns.AddRange(l.Columns.ToList())
        End Sub
    End Class
    ' The drop-down grid view is kept as given (a grid view of XtraGrid); the list shows DisplayMember.
    Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase
        ''' <summary>
        ''' This is Nothing until set here, while a DevExpress grid lookup creates its own grid
        ''' view; ColunasVisiveis reads it late-bound, swallows any error, and falls back to
        ''' DisplayMember when it is Nothing or has no visible columns.
        ''' </summary>
        Public Property PopupView As Object
        Public Property View As Object
            Get
                Return PopupView
            End Get
            Set(value As Object)
                PopupView = value
            End Set
        End Property
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        ' The drop-down lists the visible columns of the grid view when it has any.
        Friend Overrides Function ColunasVisiveis() As List(Of LookUpColumnInfo)
            Dim l As New List(Of LookUpColumnInfo)
            Try
                Dim v As Object = PopupView
                If v IsNot Nothing Then
                    For Each c As Object In v.Columns
                        If c.Visible Then l.Add(New LookUpColumnInfo(CStr(c.FieldName), CStr(c.Caption)))
                    Next
                End If
            Catch
            End Try
            Return If(l.Count > 0, l, MyBase.ColunasVisiveis())
        End Function
    End Class
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
    End Class
    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
    End Class
    Public Class RepositoryItemCollection
        Inherits ListaAvisada(Of RepositoryItem)
        Public Overloads Sub AddRange(items As RepositoryItem())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property AutoComplete As Boolean = True
        Friend Function IndiceDoValor(v As Object) As Integer
            For i = 0 To Items.Count - 1
                Dim it = Items(i)
                If RadioGroupItemCollection.ValoresIguais(it, v) Then Return i
                If TypeOf it Is ComboBoxItem AndAlso RadioGroupItemCollection.ValoresIguais(CType(it, ComboBoxItem).Value, v) Then Return i
            Next
            Return -1
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemComboBox)
            If c IsNot Nothing Then Items.AddRange(c.Items.ToArray())
        End Sub
    End Class
    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        ''' <summary>
        ''' Shadows makes a second list: code reaching Items through RepositoryItemComboBox, such as
        ''' IndiceDoValor and Assign, reads the base collection, not this one, whereas in DevExpress
        ''' both names lead to the same items.
        ''' </summary>
        Public Shadows ReadOnly Property Items As New ImageComboBoxItemCollection
        Public Overrides Function GetDisplayText(value As Object) As String
            For Each it In Items
                If TypeOf it Is ImageComboBoxItem AndAlso RadioGroupItemCollection.ValoresIguais(CType(it, ImageComboBoxItem).Value, value) Then Return CType(it, ImageComboBoxItem).Description
            Next
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Private ReadOnly wItens As New CheckedListBoxItemCollection
        ' The items; with a data source they are its rows.
        Public ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                CarregarItens()
                Return wItens
            End Get
        End Property
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property DropDownRows As Integer = 7
        Public Property SeparatorChar As Char = ","c
        Private wFonteCarregada As Object
        ' Fills Items from the data source when one is given, again when a BindingSource gets another list.
        Friend Sub CarregarItens()
            Dim fonte As Object = If(TypeOf DataSource Is System.Windows.Forms.BindingSource, CType(DataSource, System.Windows.Forms.BindingSource).List, DataSource)
            If fonte Is Nothing OrElse fonte Is wFonteCarregada Then Return
            wFonteCarregada = fonte
            wItens.Clear()
            For Each r In FonteDados.Linhas(DataSource)
                wItens.Add(New CheckedListBoxItem(FonteDados.Campo(r, ValueMember), Convert.ToString(FonteDados.Campo(r, If(DisplayMember <> "", DisplayMember, ValueMember)))))
            Next
        End Sub
        Friend Function ValorMarcado() As Object
            Return String.Join(SeparatorChar & " ", Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) Convert.ToString(i.Value)))
        End Function
        Friend Sub MarcarPeloValor(v As Object)
            CarregarItens()
            Dim partes = Convert.ToString(If(IsDBNull(v), "", v)).Split(SeparatorChar).Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
            For Each it In Items
                it.CheckState = If(partes.Contains(Convert.ToString(it.Value)), CheckState.Checked, CheckState.Unchecked)
            Next
        End Sub
        Public Overrides Function GetDisplayText(value As Object) As String
            ' Reading the display text also sets each item's CheckState from the value, so the
            ' checks follow the last value whose text was asked for; DevExpress builds the text
            ' without changing Items.
            MarcarPeloValor(value)
            Return String.Join(SeparatorChar & " ", Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.ToString()))
        End Function
    End Class
End Namespace
