' Extends the grid control with nested column, cell and editing-control types for a fixed IME mode
' per text column, masked text entry, a free-text combo box with a length limit, entry through the
' Japanese calendar control, and a cell that opens a modal master-edit dialog. Each custom column
' is built with its own cell template, and that cell's EditType names the editing control the grid
' creates. The cell's InitializeEditingControl loads the cell value into that control. The
' control's OnTextChanged sets its changed flag and calls NotifyCurrentCellDirty, so the grid
' later reads the value back through GetEditingControlFormattedValue. The outer grid switches its
' own ImeMode to match the current column in OnCellEnter and OnImeModeChanged, restyles every
' column when the data source changes or rows are added, and fills combo items from XML files
' whose paths come from AppSettings.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Linq.Enumerable
Imports System.Xml.Linq
Imports System.IO

''' <summary>
''' データグリッドコントロール
''' </summary>
''' <remarks></remarks>
Public Class NormalDataGridView
    Inherits DataGridView
#Region "列タイプカスタム"


    ''' <summary>
    ''' A plain text column whose only addition is a read-only ImeMode fixed at Alpha. The grid
    ''' reads this value in OnCellEnter and OnImeModeChanged and copies it into its own ImeMode
    ''' while a cell of this column is current.
    ''' </summary>
    Public Class CustomTextBoxColumnAlpha
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' No member assigns this field after the initializer, so every instance of this class
        ''' reports Alpha, including instances created by cloning.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Alpha
        Public ReadOnly Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
        ''' <summary>
        ''' The empty parameterless constructor leaves the default text-box cell template from the
        ''' base class in place. The grid's IME checks rely on this, because they compare CellType
        ''' with DataGridViewTextBoxCell exactly.
        ''' </summary>
        Public Sub New()
        End Sub
    End Class
    ''' <summary>
    ''' Same pattern as the Alpha column, but fixed at Hiragana. Because the IME checks use TypeOf,
    ''' this branch also matches the Ex subclass.
    ''' </summary>
    Public Class CustomTextBoxColumnHiragana
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' Fixed by the initializer, with no setter, so the column's IME mode cannot be changed per
        ''' instance.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Hiragana
        Public ReadOnly Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    '''  ひらがな入力列の拡張クラス
    ''' </summary>
    Public Class CustomTextBoxColumnHiraganaEx
        Inherits CustomTextBoxColumnHiragana
        Implements ICustomTextBoxColumnEx

        ''' <summary>
        ''' Adds MaxBytes and Required through ICustomTextBoxColumnEx while inheriting the Hiragana
        ''' IME mode. The grid's IME logic handles this class through its base type.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' 最大バイト数
        ''' </summary>
        Public Property MaxBytes As Integer Implements ICustomTextBoxColumnEx.MaxBytes

        ''' <summary>
        ''' 必須か
        ''' </summary>
        Public Property Required As Boolean Implements ICustomTextBoxColumnEx.Required

        ''' <summary>
        ''' The base Clone creates a new column of this same class and copies only the standard
        ''' column settings, so the two extra properties are copied here. Without these lines, a
        ''' column copied by the designer or by the grid would lose its byte limit and required
        ''' flag.
        ''' </summary>
        Public Overrides Function Clone() As Object
            ' The cast relies on the base Clone returning an instance of the runtime type, which
            ' is CustomTextBoxColumnHiraganaEx.
            Dim dataGridViewColumn As CustomTextBoxColumnHiraganaEx = CType(MyBase.Clone(), CustomTextBoxColumnHiraganaEx)
            dataGridViewColumn.MaxBytes = MaxBytes
            dataGridViewColumn.Required = Required
            Return dataGridViewColumn
        End Function
    End Class

    ''' <summary>
    ''' Text column fixed at the Katakana IME mode. Otherwise it is identical to the Alpha and
    ''' Hiragana columns.
    ''' </summary>
    Public Class CustomTextBoxColumnKatakana
        Inherits DataGridViewTextBoxColumn

        Private _ImeMode As ImeMode = ImeMode.Katakana
        Public ReadOnly Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
        Public Sub New()
        End Sub
    End Class
    ''' <summary>
    ''' Text column fixed at the half-width katakana IME mode. It is the base of the half-width Ex
    ''' column, so the grid treats both the same way.
    ''' </summary>
    Public Class CustomTextBoxColumnKatakanaHalf
        Inherits DataGridViewTextBoxColumn

        Private _ImeMode As ImeMode = ImeMode.KatakanaHalf
        Public ReadOnly Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    '''  半角カナ入力列の拡張クラス
    ''' </summary>
    Public Class CustomTextBoxColumnKatakanaHalfEx
        Inherits CustomTextBoxColumnKatakanaHalf
        Implements ICustomTextBoxColumnEx

        ''' <summary>
        ''' Half-width katakana column that also carries MaxBytes and Required. It mirrors
        ''' CustomTextBoxColumnHiraganaEx member for member.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' 最大バイト数
        ''' </summary>
        Public Property MaxBytes As Integer Implements ICustomTextBoxColumnEx.MaxBytes

        ''' <summary>
        ''' 必須か
        ''' </summary>
        Public Property Required As Boolean Implements ICustomTextBoxColumnEx.Required

        ''' <summary>
        ''' Copies the two extra properties onto the clone that the base Clone created. The base
        ''' Clone has no knowledge of them.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim dataGridViewColumn As CustomTextBoxColumnKatakanaHalfEx = CType(MyBase.Clone(), CustomTextBoxColumnKatakanaHalfEx)
            dataGridViewColumn.MaxBytes = MaxBytes
            dataGridViewColumn.Required = Required
            Return dataGridViewColumn
        End Function
    End Class

    ''' <summary>
    ''' Text column fixed at ImeMode.Disable, so the grid turns the IME off and blocks it while one
    ''' of these cells is current.
    ''' </summary>
    Public Class CustomTextBoxColumnDisable
        Inherits DataGridViewTextBoxColumn

        Private _ImeMode As ImeMode = ImeMode.Disable
        Public ReadOnly Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' 拡張テキスト列のインタフェース
    ''' </summary>
    Public Interface ICustomTextBoxColumnEx
        ''' <summary>
        ''' The grid itself never reads MaxBytes or Required. The two Ex columns only store them and
        ''' carry them through Clone, so any check against them must be made by whoever reads the
        ''' column.
        ''' </summary>
        Property MaxBytes As Integer
        Property Required As Boolean
    End Interface

    ''' <summary>
    ''' カスタムMaskedTextBoxカラム
    ''' </summary>
    Public Class CustomMaskedTextBoxColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' Column-wide mask used by every cell of this column that has no CellMask of its own.
        ''' </summary>
        Private _MaskValue As String
        ''' <summary>
        ''' Uses MaskedTextBox mask syntax, because it is assigned directly to the editing control's
        ''' Mask. An empty or Nothing value leaves the editing control unmasked.
        ''' </summary>
        Public Property Mask() As String
            Get
                Return _MaskValue
            End Get
            Set(ByVal value As String)
                _MaskValue = value
            End Set
        End Property

        ''' <summary>
        '''  デフォルトImeModeは英数
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Alpha
        ''' <summary>
        ''' Unlike the text columns, this mode is settable. The grid applies it when a masked cell
        ''' becomes current.
        ''' </summary>
        Public Property ImeMode() As ImeMode
            Get
                Return _ImeMode
            End Get
            Set(value As ImeMode)
                _ImeMode = value
            End Set
        End Property

        ''' <summary>
        ''' Passes a DataGridViewMaskedTextBoxCell as the cell template, so each new row gets a
        ''' masked cell. The grid's IME and end-edit logic look for exactly that cell type.
        ''' </summary>
        Public Sub New()
            MyBase.New(New DataGridViewMaskedTextBoxCell())
        End Sub


        ''' <summary>
        ''' Copies Mask onto the new column made by the base Clone, so a copied column keeps its
        ''' mask.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim dataGridViewColumn As CustomMaskedTextBoxColumn = CType(MyBase.Clone(), CustomMaskedTextBoxColumn)
            dataGridViewColumn.Mask = Mask
            Return dataGridViewColumn
        End Function
    End Class

#End Region

#Region "セルタイプカスタム"
    ''' <summary>
    ''' カスタムMaskedTextBoxセル
    ''' </summary>
    Public Class DataGridViewMaskedTextBoxCell
        Inherits DataGridViewTextBoxCell
        ''' <summary>
        ''' Per-cell override of the column mask. InitializeEditingControl, ReplacedMaskValue and
        ''' the grid's CellEndEdit handler all use this value first and fall back to the column's
        ''' Mask when it is Nothing or empty.
        ''' </summary>
        Private _CellMask As String
        Property CellMask() As String
            Get
                Return _CellMask
            End Get
            Set(ByVal value As String)
                _CellMask = value
            End Set
        End Property
        ''' <summary>
        ''' The grid creates, or reuses, a control of this type for editing, so the masked editing
        ''' control below does the actual entry.
        ''' </summary>
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' このセルを編集するときに使用するコントロールのタイプを返す
                Return GetType(DataGridViewMaskedTextBoxEditingControl)
            End Get
        End Property

        ''' <summary>
        ''' Passes straight through to the text-box cell default, so a new row's masked cell starts
        ''' with the same value as a plain text cell.
        ''' </summary>
        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                Return MyBase.DefaultNewRowValue
            End Get
        End Property


        Private _ReplacedMaskValue As String
        ''' <summary>
        ''' Computed on every read; nothing is cached. The result is empty unless the owning column
        ''' is a CustomMaskedTextBoxColumn, Value is not Nothing, and ReplaceMask returns a
        ''' non-empty string for the value and the active mask.
        ''' </summary>
        ReadOnly Property ReplacedMaskValue() As String
            Get
                Dim MaskedText As String = String.Empty
                If TypeOf OwningColumn Is CustomMaskedTextBoxColumn Then
                    ' The cell's own mask takes precedence, matching the order used in
                    ' InitializeEditingControl and CellEndEdit.
                    Dim ActiveMask As String = CellMask
                    If String.IsNullOrEmpty(ActiveMask) Then
                        ActiveMask = CType(OwningColumn, CustomMaskedTextBoxColumn).Mask
                    End If

                    If Me.Value IsNot Nothing Then
                        ' ReplaceMask runs twice with the same arguments, once to test for an
                        ' empty result and once to produce the value returned.
                        If String.IsNullOrEmpty(ReplaceMask(Me.Value.ToString, ActiveMask)) = False Then
                            MaskedText = ReplaceMask(Me.Value.ToString, ActiveMask)
                        End If
                    End If
                End If

                Return MaskedText
            End Get
        End Property

        ''' <summary>
        ''' Loads the cell's formatted value into the masked editing control and sets the mask that
        ''' applies to this cell. The grid reuses one editing control across cells, so the mask left
        ''' by the previous cell must be replaced here.
        ''' </summary>
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            ' ベースクラスのメソッドを呼び出す
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

            ' 編集コントロールとして使用するコントロールを、適切な型にキャストする
            Dim ctl As DataGridViewMaskedTextBoxEditingControl = TryCast(DataGridView.EditingControl, DataGridViewMaskedTextBoxEditingControl)

            If ctl IsNot Nothing Then
                ' The mask is cleared before Text is assigned. This lets the raw cell text go in
                ' unchanged instead of being fitted into the previous cell's mask.
                ctl.Mask = String.Empty

                ' A non-string or Nothing formatted value becomes an empty string, so the later
                ' ReplaceMask call always receives a string.
                Dim NewText As String = If(TryCast(initialFormattedValue, String), String.Empty)
                ctl.Text = NewText

                ' Precedence: a non-empty cell mask wins. Otherwise the owning column's mask is
                ' used. When neither applies, the control stays unmasked and shows the raw text.
                If _CellMask IsNot Nothing AndAlso _CellMask <> String.Empty Then
                    ' The text is run through ReplaceMask before the mask is set. The masked
                    ' control then lays out the resulting string, and that string becomes the
                    ' visible text.
                    Dim replacedMask As String = ReplaceMask(ctl.Text, _CellMask)
                    ctl.Mask = _CellMask
                    ctl.Text = replacedMask
                Else
                    ' Only a CustomMaskedTextBoxColumn supplies a fallback mask. Under any other
                    ' column, the control keeps the empty mask set above.
                    Dim CustomMaskedTextBoxColumn = TryCast(OwningColumn, CustomMaskedTextBoxColumn)
                    If CustomMaskedTextBoxColumn IsNot Nothing Then
                        Dim replacedMask As String = ReplaceMask(ctl.Text, CustomMaskedTextBoxColumn.Mask)
                        ctl.Mask = CustomMaskedTextBoxColumn.Mask
                        ctl.Text = replacedMask
                    End If
                End If

            End If
        End Sub
    End Class
#End Region

#Region "編集コントロール"


    '''<sammary>
    ''' MaskedTextBoxに編集コントロールとしての動作をさせるためのインタフェースIDataGridViewEditingControlを実装する。
    '''</sammary>
    Public Class DataGridViewMaskedTextBoxEditingControl
        Inherits MaskedTextBox
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' TabStop is turned off, so Tab moves between grid cells rather than stopping on the
        ''' hosted control.
        ''' </summary>
        Public Sub New()
            Me.TabStop = False
        End Sub

        ''' <summary>
        ''' マスク形式による文字列を取得する。
        ''' </summary>
        ''' <returns>マスク形式による文字列</returns>
        Public Function GetReplacedMask() As String
            ' Reads only the characters the user typed, with no literals or prompts. For example,
            ' with mask "000-0000" and display "123-4567", this returns "1234567". The caller's
            ' TextMaskFormat is restored before returning, so Text is unaffected afterwards.
            Dim ret = String.Empty
            Dim format = Me.TextMaskFormat
            Me.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
            ret = Me.Text
            Me.TextMaskFormat = format
            Return ret

        End Function

#Region "EditingControlに必要なプロパティ"
        ''' <summary>
        ''' 格納している値を返したり、値を受け取る値。
        ''' 要するに、このコントロールで使用したい値。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        Public Property EditingControlFormattedValue() As Object _
                        Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                ' Reading the formatted value goes through GetEditingControlFormattedValue, which
                ' may rewrite Text for numeric masks. A plain read can therefore change the
                ' control's content.
                Return Me.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                ' DirectCast accepts only a String or Nothing. Any other object throws an
                ' InvalidCastException.
                Me.Text = DirectCast(value, String)
            End Set
        End Property

        ''' <summary>
        ''' このコントロールを使用するセルが属するDataGridVeiwオブジェクト。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        Public Property EditingControlDataGridView() As DataGridView _
                        Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                ' Set by the grid when the control is hosted. OnTextChanged uses it to mark the
                ' current cell dirty.
                Return _DataGridView
            End Get
            Set(ByVal value As DataGridView)
                _DataGridView = value
            End Set
        End Property

#End Region

#Region "実装データ"

        ''' <summary>
        ''' このコントロールが属しているDataGridView
        ''' </summary>
        Private _DataGridView As DataGridView

        ''' <summary>
        ''' 編集対象のRowIndex
        ''' </summary>
        Private _RowIndex As Integer


        ''' <summary>
        ''' ValueChangedフラグ
        ''' </summary>
        Private _ValueChanged As Boolean

#End Region

#Region "IDataGridViewEditingControl実装メソッド"
        ''' <summary>
        ''' Row index of the cell being edited, as set by the grid.
        ''' </summary>
        Public Property EditingControlRowIndex() As Integer _
                        Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return _RowIndex
            End Get
            Set(ByVal value As Integer)
                _RowIndex = value
            End Set
        End Property

        ''' ValueChangedフラグのGetter
        ''' このコントロールのValueChangedイベントが生じているかを示す値(_ValueChanged)を返す
        Public Property EditingControlValueChanged() As Boolean _
                        Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                ' Reports whether the text changed since the grid last reset the flag.
                ' OnTextChanged sets it to True on each change.
                Return _ValueChanged
            End Get
            Set(ByVal value As Boolean)
                _ValueChanged = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the control's own cursor for the editing panel.
        ''' </summary>
        Public ReadOnly Property EditingPanelCursor() As Cursor _
                        Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        ''' <summary>
        ''' データの値が変化する場合の再描画設定Getters
        ''' </summary>
        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean _
                        Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                ' False: a value change does not make the grid resize or reposition the editing
                ' control.
                Return False
            End Get
        End Property
        ''' <summary>
        ''' 読み込んだデータの値の取得
        ''' </summary>
        ''' <param name="context"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object _
            Implements IDataGridViewEditingControl.GetEditingControlFormattedValue

            'マスク時半角英数文字に変換して返す
            If Me.Mask.IndexOf("0") >= 0 OrElse Me.Mask.IndexOf("#") >= 0 Then
                ' When the mask contains "0" or "#" (a digit placeholder), the text is converted
                ' to narrow half-width characters and every "-" and "+" is removed. The result is
                ' assigned back to Text, where the mask lays it out again. Because this assignment
                ' goes through Text, it can raise TextChanged and mark the cell dirty.
                Me.Text = StrConv(Me.Text, VbStrConv.Narrow).Replace("-", "").Replace("+", "")
            End If
            ' Masks without a digit placeholder return Text as it is, with literals included
            ' according to the current TextMaskFormat.
            Return Me.Text
        End Function

        ''' <summary>
        ''' このコントロールを使用するセルのスタイルを表す値を受け取り、適用する
        ''' ※適用するというのは、自身の見た目を受け取ったスタイルに変化させるということ。
        ''' </summary>
        ''' <param name="dataGridViewCellStyle">DataGridView.Rows(i).Style</param>
        ''' <remarks></remarks>
        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) _
            Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl

            ' Copies the font and colours of the cell style, so the editor looks like the cell it
            ' covers.
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor

            ' Reduces the nine cell alignments to three horizontal ones and ignores the vertical
            ' part. For example, MiddleRight and BottomRight both become Right, and any left or
            ' unset alignment becomes Left.
            Select Case dataGridViewCellStyle.Alignment
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                    TextAlign = HorizontalAlignment.Center
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                    TextAlign = HorizontalAlignment.Right
                Case Else
                    TextAlign = HorizontalAlignment.Left

            End Select
        End Sub


        ''' <summary>
        ''' キーを押した初の、Anykeyの動作を決定する
        ''' </summary>
        ''' <param name="keyData">押されたキー(ctrl,alt,shiftPlus)</param>
        ''' <param name="dataGridViewWantsInputKey">DataGridView側が行っても良いよ、と返すキーのBool値</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, _
                                                        ByVal dataGridViewWantsInputKey As Boolean) _
            As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey

            '押されたキー設定。一応三つのキー全て認識させている。（ctrl,alt,shiftPlus)
            Select Case keyData And Keys.KeyCode
                ' Left, Right, Home and End stay in the control so the caret can move inside the
                ' text, regardless of modifier keys, because only the KeyCode part of keyData is
                ' tested.
                Case Keys.Right, Keys.Left, Keys.Home, Keys.[End]
                    Return True
                Case Else
                    ' For any other key, returns the opposite of the grid's wish. If the grid
                    ' wants the key (for example to move to another cell), the control declines
                    ' it.
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function
        ''' 初回クリック時の動作設定。動作を万一分けるときはBoolを変更。
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) _
            Implements IDataGridViewEditingControl.PrepareEditingControlForEdit

            '初クリック時の動作を設定
            If selectAll Then
                'ワンクリック全選択
                Me.SelectAll()
            Else
                'キー入力移動
                Me.SelectionStart = Me.TextLength
            End If
        End Sub

        ''' 値が変化した際の処理
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            ' Every text change, including ones made in code, sets the changed flag and tells the
            ' grid the current cell is dirty, so the edited value is committed when editing ends.
            ' Exceptions are passed to ErrorCatch.ErrorCall instead of reaching the caller.
            Try
                Call MyBase.OnTextChanged(e)
                ' 値が親のDataGridViewに通知されるようにする
                _ValueChanged = True
                _DataGridView.NotifyCurrentCellDirty(True)
            Catch ex As Exception
                Call ErrorCatch.ErrorCall(ex, True)
            End Try
        End Sub
#End Region

    End Class

    ''' <summary>
    ''' Column for the free-text combo cell. It carries the IME mode that the grid applies on cell
    ''' entry and the MaxLength that the editing control enforces while the user types.
    ''' </summary>
    Public Class CustumDataGridViewComboBoxColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' Read by the grid's OnCellEnter and OnImeModeChanged when a
        ''' CustumDataGridViewComboBoxCell is current.
        ''' </summary>
        Private _imeMode As ImeMode
        Property ImeMode() As ImeMode
            Get
                Return _imeMode
            End Get
            Set(ByVal Value As ImeMode)
                _imeMode = Value
            End Set
        End Property

        ''' <summary>
        ''' Zero or a negative value means no limit, because the truncation in the editing control
        ''' requires maxLength &gt; 0.
        ''' </summary>
        Private _maxLength As Integer
        Property MaxLength() As Integer
            Get
                Return _maxLength
            End Get
            Set(ByVal value As Integer)
                _maxLength = value
            End Set
        End Property

        ''' <summary>
        ''' Creates the column with a CustumDataGridViewComboBoxCell template, so each new row gets
        ''' the popup-style, free-text combo cell.
        ''' </summary>
        Public Sub New()
            MyBase.New(New CustumDataGridViewComboBoxCell())
        End Sub

        '列のスタイルが更新された時。一応override realy?
        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                ' Returns whatever template the setter accepted, so it is always a
                ' CustumDataGridViewComboBoxCell or derived from one.
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                '代入されるオブジェクトがDataGridViewCustumComboBoxCellでない場合は
                'キャストできるようにする
                If Not TypeOf value Is CustumDataGridViewComboBoxCell Then
                    ' Rejects any other cell type, Nothing included, so code that casts this
                    ' column's cells to CustumDataGridViewComboBoxCell cannot fail because of a
                    ' foreign template.
                    Throw New InvalidCastException("DataGridViewCustumComboBoxCellオブジェクトを指定してください。")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Combo cell whose editor accepts typed text. The Validating handler of the editing control
    ''' adds any new text to this cell's own Items before storing it as the value.
    ''' </summary>
    Public Class CustumDataGridViewComboBoxCell
        Inherits DataGridViewComboBoxCell

        Public Sub New()
            MyBase.New()
            ' Sets the flat Popup look per cell. The grid's OnRowsAdded applies the same look only
            ' to stock combo columns, so this class sets it itself.
            Me.FlatStyle = FlatStyle.Popup
        End Sub

        ' 編集のために表示されるコントロールの初期設定を行う
        Public Overrides Sub InitializeEditingControl( _
            ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle)

            ' ベースクラスのメソッドを呼び出す
            MyBase.InitializeEditingControl( _
                rowIndex, initialFormattedValue, dataGridViewCellStyle)

            ' 編集コントロールとして使用するコントロールを、適切な型にキャストする
            Dim ctl As CustumDataGridViewComboBoxEditingControl = _
                TryCast(Me.DataGridView.EditingControl, CustumDataGridViewComboBoxEditingControl)
            ' The cast yields Nothing when another control type is hosting the edit, and then the
            ' style is left unchanged.
            If ctl IsNot Nothing Then
                ' DropDown, instead of a drop-down list, lets the user type values that are not
                ' among the Items.
                ctl.DropDownStyle = ComboBoxStyle.DropDown
            End If

        End Sub

        ' 編集のために使用するコントロールのタイプを返す
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' DataGridViewTextBoxEditingControlからCustumDataGridViewComboBoxEditingControlへ変更
                Return GetType(CustumDataGridViewComboBoxEditingControl)
            End Get
        End Property

        ' セルの値とその値を表す型を返す
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' Object means the grid stores the chosen or typed text without converting it to a
                ' fixed type.
                Return GetType(Object)
            End Get
        End Property

        ' 新しい行に対するセルの既定の値を取得
        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' The new-row default is unchanged from the base combo cell.
                Return MyBase.DefaultNewRowValue
            End Get
        End Property

    End Class


    ''' <summary>
    ''' ComboBox hosted as the grid editor for the free-text combo cell. It enforces the column's
    ''' MaxLength as the user types, and on validation it makes typed text a legal cell value.
    ''' </summary>
    Public Class CustumDataGridViewComboBoxEditingControl
        Inherits ComboBox
        Implements IDataGridViewEditingControl

        Public Sub New()
            MyBase.New()
            ' TabStop is turned off, so Tab navigation stays with the grid rather than the hosted
            ' combo.
            Me.TabStop = False
        End Sub

#Region "IDataGridViewEditingControl の実装"

        'IDataGridViewEditingControl の役割
        ' セルの編集‥を行う際に表示されるコントロールを実装する役割を持つ。

        '・Propertyを実装したコントロール。
        ' 列の代わりに(並列に?)配置し、編集を行うための機能を持つ。


        ' 編集セル上にある編集コントロール
        Private _dataGridView As DataGridView
        ' セルの行インデックス
        Private rowIndex As Integer
        ''' <summary>
        ''' Set by OnTextChanged after a non-empty change and reported to the grid through
        ''' EditingControlValueChanged.
        ''' </summary>
        Private valueChanged As Boolean

        ' セルの値を取得する
        'After OnTextChanged Function
        Public Function GetEditingControlFormattedValue( _
         ByVal context As DataGridViewDataErrorContexts) As Object _
         Implements IDataGridViewEditingControl.GetEditingControlFormattedValue

            ' Returns the typed or selected text rather than SelectedItem, so free text that is
            ' not in Items is what the grid receives.
            Return Me.Text
        End Function

        ' セルの値を設定・取得するプロパティ。
        Property EditingControlFormattedValue() As Object _
            Implements IDataGridViewEditingControl.EditingControlFormattedValue

            Get
                Return Me.GetEditingControlFormattedValue( _
                    DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                ' コントロールのテキストを設定

                If (Me._dataGridView.EditingControl IsNot Nothing) Then
                    ' The assignment is skipped while the owning grid reports no active editing
                    ' control. A value that is not a String or Nothing fails the DirectCast.
                    Me.Text = DirectCast(value, String)
                End If
            End Set
        End Property


        ' セルスタイル変更時。マウスオーバー、フォーカス移動。
        Public Sub ApplyCellStyleToEditingControl( _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle) _
            Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl

            ' スタイルを設定
            Me.Font = dataGridViewCellStyle.Font
            ' Only the font and colours are copied; alignment is not mapped as it is in the masked
            ' editor.
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
        End Sub

        ' 値がセットされたときの処理
        'After OnTextChanged function
        Public Property EditingControlDataGridView() As _
            DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                ' DataGridView を返す
                Return Me._dataGridView
            End Get
            Set(ByVal value As DataGridView)
                ' DataGridView を設定
                Me._dataGridView = value
            End Set
        End Property

        ' 値がセットされた行
        'After OnTextChanged function
        Public Property EditingControlRowIndex() As Integer _
            Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                ' 行のインデックスを返す
                Return Me.rowIndex
            End Get
            Set(ByVal value As Integer)
                ' 行のインデックスを設定
                Me.rowIndex = value
            End Set
        End Property

        ' 値が変更されたか
        'After OnTextChanged function
        Public Property EditingControlValueChanged() As Boolean _
            Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                ' 値が変更されたか返す
                Return Me.valueChanged
            End Get
            Set(ByVal value As Boolean)
                ' 値が変更されたか設定
                Me.valueChanged = value
            End Set
        End Property

        'BoolはKeyselect設定
        Public Function EditingControlWantsInputKey( _
            ByVal keyData As Keys, _
            ByVal dataGridViewWantsInputKey As Boolean) As Boolean _
            Implements IDataGridViewEditingControl.EditingControlWantsInputKey

            ' [←][→][Home][End]キーを常に処理する
            Select Case keyData And Keys.KeyCode
                ' Caret-movement keys stay in the combo's text box, whatever modifiers are held.
                Case Keys.Left, Keys.Right, _
                    Keys.Home, Keys.End
                    ' The early return bypasses the grid's preference entirely for these four
                    ' keys.
                    Return True
            End Select

            ' [←][→][Home][End]キー以外の場合は、DataGridViewの_DataGridView側が処理するよう、値を返す
            Return Not dataGridViewWantsInputKey
        End Function

        'ボタン設定変更
        'After Enter function
        Public ReadOnly Property EditingPanelCursor() As Cursor _
            Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                ' The editing panel uses the combo's own cursor.
                Return MyBase.Cursor
            End Get
        End Property

        'ダブルクリック時編集並び?設定
        Public Sub PrepareEditingControlForEdit( _
            ByVal selectAll As Boolean) _
            Implements IDataGridViewEditingControl.PrepareEditingControlForEdit

            ' With selectAll False, the selection is left as it is; unlike the masked editor, the
            ' caret is not moved to the end.
            If selectAll Then
                Me.SelectAll()
            End If
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean _
            Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                ' The editor keeps its size and position when the value changes.
                Return False
            End Get
        End Property

#End Region

        ' 値がセットされた時にValueChangedイベントを発生させる
        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            ' Runs for every text change. Only a non-empty text is checked against MaxLength and
            ' reported as a change, so clearing the box to empty does not mark the cell dirty
            ' here.
            Try
                Call MyBase.OnTextChanged(e)
                ' 値が変更されたことを DataGridView に伝える
                If Not String.IsNullOrEmpty(Me.Text) Then

                    ' Returns quietly while the control is not attached to a grid or the grid has
                    ' no current cell, for example during setup.
                    Dim myGrid As DataGridView = Me.EditingControlDataGridView
                    If myGrid Is Nothing OrElse myGrid.CurrentCell Is Nothing Then Exit Sub

                    ' Runtimeで設定したインスタンスではパスの処理をスキップ
                    If myGrid.Rows(Me.EditingControlRowIndex).Cells(myGrid.CurrentCell.ColumnIndex).OwningColumn.CellType IsNot GetType(CustumDataGridViewComboBoxCell) Then Exit Sub

                    ' The check just above returns early unless the current column's cell type is
                    ' exactly CustumDataGridViewComboBoxCell, so stock combo cells skip the length
                    ' limit.
                    Dim aCell As CustumDataGridViewComboBoxCell = DirectCast(myGrid.Rows(Me.EditingControlRowIndex).Cells(myGrid.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxCell)

                    ' MaxLength
                    Dim comboBoxColumn As CustumDataGridViewComboBoxColumn = DirectCast(myGrid.Columns(myGrid.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn)
                    ' The column is cast directly, so a column of another class that still uses
                    ' this cell type raises an exception, which the Catch handles.
                    Dim maxLength As Integer = comboBoxColumn.MaxLength

                    ' Worked case: with MaxLength 5, text "ABCDEF" and the caret at 6, the text
                    ' becomes "ABCDE" and the caret goes to Min(5, 6) = 5. A caret already inside
                    ' the text, at 2 for example, stays at 2.
                    If Me.EditingControlFormattedValue.ToString().Length > maxLength AndAlso maxLength > 0 Then
                        Dim pos As Integer = Me.SelectionStart
                        Me.SelectionStart = 0
                        ' This assignment raises TextChanged again. The nested call sees a length
                        ' within the limit and only sets the flag and dirty state.
                        Me.EditingControlFormattedValue = Me.EditingControlFormattedValue.ToString().Substring(0, maxLength)
                        Me.SelectionStart = Math.Min(maxLength, pos)
                    End If

                    ' Reached on every non-empty change, truncated or not, so the grid commits the
                    ' text when editing ends.
                    valueChanged = True
                    Me._dataGridView.NotifyCurrentCellDirty(True)
                End If
            Catch ex As Exception
                Call ErrorCatch.ErrorCall(ex, True)
            End Try

        End Sub

        ''' <summary>
        ''' Runs when focus leaves the editor. A combo cell whose value is not among its Items
        ''' causes a DataError in the grid, so typed text is added to this cell's own Items first
        ''' and then stored directly as the cell Value.
        ''' </summary>
        Private Sub DataGridViewCustumComboBoxEditingControl_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
            Try
                ' No Nothing check here, unlike OnTextChanged; if the grid or current cell is
                ' missing, the exception goes to ErrorCatch.ErrorCall.
                Dim myGrid As DataGridView = Me.EditingControlDataGridView

                If myGrid.Rows(Me.EditingControlRowIndex).Cells(myGrid.CurrentCell.ColumnIndex).OwningColumn.CellType IsNot GetType(CustumDataGridViewComboBoxCell) Then Exit Sub

                Dim aCombo As CustumDataGridViewComboBoxCell = DirectCast(myGrid.Rows(Me.EditingControlRowIndex).Cells(myGrid.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxCell)

                ' Contains uses equality on the string text, so repeating the same free text does
                ' not add a duplicate item.
                If Not aCombo.Items.Contains(Me.EditingControlFormattedValue) Then
                    aCombo.Items.Add(Me.EditingControlFormattedValue)
                End If

                ' The value is written straight to the cell instead of waiting for the grid's own
                ' commit, so it is stored as soon as validation runs.
                aCombo.Value = Me.EditingControlFormattedValue
            Catch ex As Exception
                Call ErrorCatch.ErrorCall(ex, True)
            End Try
        End Sub

    End Class


    ''' <summary>
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CustumDataGridViewDatePickerColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' Creates the column with a CustumDataGridViewDatetimePickerCell template, so each row
        ''' edits through the Japanese calendar editing control.
        ''' </summary>
        Public Sub New()
            MyBase.New(New CustumDataGridViewDatetimePickerCell())
        End Sub

        '列のスタイルが更新された時。一応override realy?
        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                '代入されるオブジェクトがDataGridViewCustumComboBoxCellでない場合は
                'キャストできるようにする
                If Not TypeOf value Is CustumDataGridViewDatetimePickerCell Then
                    ' Rejects any other cell type, Nothing included, so every cell this column
                    ' creates is a date cell.
                    Throw New InvalidCastException("CustumDataGridViewDatetimePickerCellオブジェクトを指定してください。")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Text cell whose editor is the calendar control. It stores the date as text and turns the
    ''' editor's DateTime back into text in ParseFormattedValue.
    ''' </summary>
    Public Class CustumDataGridViewDatetimePickerCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Sub InitializeEditingControl( _
            ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle)

            ' Mono の DataGridViewTextBoxCell は自前のテキストボックスを編集コントロールに差し替えるため、Mono では呼ばない
            If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.InitializeEditingControl( _
                rowIndex, initialFormattedValue, dataGridViewCellStyle)

            '編集コントロールとして使用するコントロールを適切な形にキャスト
            Dim ctl As CustumDataGridViewDatetimePickerEditingControl = _
                DirectCast(Me.DataGridView.EditingControl, CustumDataGridViewDatetimePickerEditingControl)
            ' An empty cell clears the editor, so a reused control does not show the previous
            ' cell's date.
            If Me.Value Is Nothing Then
                ctl.SetValue(Nothing)
            Else
                ' The cell's text goes through ReplaceCalendar and then ValDate before it reaches
                ' the control, so stored text is converted back to a date value for editing.
                ctl.SetValue(ValDate(ReplaceCalendar(Me.Value.ToString())))
            End If
        End Sub

        'DataGridView.EditingControl GetEditingControlFormattedValue が呼ばれる

        ' 編集のために使用するコントロールのタイプを返す
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' DataGridViewTextBoxEditingControlからCustumDataGridViewComboBoxEditingControlへ変更
                Return GetType(CustumDataGridViewDatetimePickerEditingControl)
            End Get
        End Property

        ' セルの値とその値を表す型を返す
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' Object lets the cell hold the formatted text written by ParseFormattedValue and
                ' by the editor's TextChanged handler.
                Return GetType(Object)
            End Get
        End Property

        ' 新しい行に対するセルの既定の値を取得
        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' New rows start with no date rather than an empty string, which
                ' InitializeEditingControl treats as a cleared editor.
                Return Nothing
            End Get
        End Property

        'ビュープロパティ表示前にDB保存値をコントロール値に反映
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, _
            ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            ' The editor returns a DateTime (or Nothing), and the cell stores it as text. The date
            ' is formatted as four-digit year, two-digit month and two-digit day with the 年, 月 and
            ' 日 separators, and then parsed by the base class into the Object value type.
            If formattedValue IsNot Nothing Then
                Dim _date As DateTime = CType(formattedValue, DateTime)
                Return MyBase.ParseFormattedValue(_date.ToString("yyyy年MM月dd日"), cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Else
                ' A cleared editor gives a Nothing cell value instead of an empty string.
                Return Nothing
            End If
        End Function

    End Class

    ''' <summary>
    ''' セル変更時処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CustumDataGridViewDatetimePickerEditingControl
        Inherits JapaneseCalendarControl
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' Adapts the calendar control for in-grid use: it leaves the grid's tab order and hides
        ''' the era label to fit the cell.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.TabStop = False
            Me.CalendarJpLabel.Visible = False
        End Sub

#Region "IDataGridViewEditingControl の実装"

        Public Function GetEditingControlFormattedValue( _
         ByVal context As DataGridViewDataErrorContexts) As Object _
         Implements IDataGridViewEditingControl.GetEditingControlFormattedValue

            ' Returns whatever GetValue holds, a DateTime or Nothing, and ParseFormattedValue
            ' converts that for the cell.
            Return Me.GetValue()

        End Function

        ' セルの値を設定・取得するプロパティ。
        Public Property EditingControlFormattedValue() As Object Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Me.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                ' Only strings are applied. DateTime.Parse throws on text that is not a parsable
                ' date, and values of other types, a DateTime included, are silently ignored.
                If TypeOf value Is String Then
                    Me.SetValue(DateTime.Parse(CStr(value)))
                End If
            End Set
        End Property

        Public Sub ApplyCellStyleToEditingControl( _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle) _
            Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl

            ' スタイルを設定
            Me.Font = dataGridViewCellStyle.Font
            ' Only the font and colours follow the cell style; alignment is not mapped.
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
        End Sub

        ''' <summary>
        ''' Set by the grid when the control is hosted. CalendarJpTextBox_TextChanged returns early
        ''' while it is Nothing.
        ''' </summary>
        Public Property EditingControlDataGridView() As _
            DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                ' DataGridView を返す
                Return Me._dataGridView
            End Get
            Set(ByVal value As DataGridView)
                ' DataGridView を設定
                Me._dataGridView = value
            End Set
        End Property

        ''' <summary>
        ''' Row of the edited cell, used with the current column index to find the cell to update.
        ''' </summary>
        Public Property EditingControlRowIndex() As Integer _
            Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                ' 行のインデックスを返す
                Return Me.rowIndex
            End Get
            Set(ByVal value As Integer)
                ' 行のインデックスを設定
                Me.rowIndex = value
            End Set
        End Property

        ' 編集セル上にある編集コントロール
        Private _dataGridView As DataGridView
        ' セルの行インデックス
        Private rowIndex As Integer
        ' 値が変更されたかを示す値
        Public valueChanged As Boolean

        ''' <summary>
        ''' Exposes the public valueChanged field, which the two TextChanged paths set.
        ''' </summary>
        Public Property EditingControlValueChanged() As Boolean _
            Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                ' 値が変更されたか返す
                Return Me.valueChanged
            End Get
            Set(ByVal value As Boolean)
                ' 値が変更されたか設定
                Me.valueChanged = value
            End Set
        End Property

        ''' <summary>
        ''' Same key split as the other editors: the caret keys stay in the control and everything
        ''' else goes back to the grid's choice, inverted.
        ''' </summary>
        Public Function EditingControlWantsInputKey( _
            ByVal keyData As Keys, _
            ByVal dataGridViewWantsInputKey As Boolean) As Boolean _
            Implements IDataGridViewEditingControl.EditingControlWantsInputKey

            ' [←][→][Home][End]キーを常に処理する
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, _
                    Keys.Home, Keys.End
                    Return True
            End Select

            ' [←][→][Home][End]キー以外の場合は、DataGridViewが処理するよう、値を返す
            Return Not dataGridViewWantsInputKey
        End Function

        ''' <summary>
        ''' Uses the control's own cursor for the editing panel.
        ''' </summary>
        Public ReadOnly Property EditingPanelCursor() As Cursor _
            Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        ''' <summary>
        ''' selectAll is ignored. Focus always goes to the inner text box.
        ''' </summary>
        Public Sub PrepareEditingControlForEdit( _
            ByVal selectAll As Boolean) _
            Implements IDataGridViewEditingControl.PrepareEditingControlForEdit

            ' Mono のグリッドは編集コントロールにフォーカスを移さないため、入力欄にフォーカスを移す
            Me.CalendarJpTextBox.Focus()
        End Sub

        ''' <summary>
        ''' The editor keeps its size and position when the value changes.
        ''' </summary>
        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean _
            Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

#End Region

        ' Mono のグリッドは編集を始めたキーを入力欄でなく編集コントロール自身に送るため、入力欄に渡す
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' The base handler always runs first.
            MyBase.OnKeyPress(e)
            ' Only printable characters are forwarded. Control characters such as Backspace or
            ' Enter are not inserted, and each forwarded character replaces the current selection
            ' in the text box.
            If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not Char.IsControl(e.KeyChar) Then Me.CalendarJpTextBox.SelectedText = e.KeyChar
        End Sub

        ' 値がセットされた時にValueChangedイベントを発生させる
        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            ' A change to the control's own Text sets the changed flag and marks the cell dirty.
            ' Exceptions, including one from a grid reference that is still Nothing, go to
            ' ErrorCatch.ErrorCall.
            Try
                Call MyBase.OnTextChanged(e)
                ' 値が変更されたことを DataGridView に伝える
                valueChanged = True
                Me._dataGridView.NotifyCurrentCellDirty(True)
            Catch ex As Exception
                Call ErrorCatch.ErrorCall(ex, True)
            End Try
        End Sub

        ''' <summary>
        ''' Keeps the cell in step while the user types in the inner text box. A cleared editor
        ''' empties the cell. A parsable entry is written in DateNormalFormat form and marks the
        ''' cell dirty. Text that does not parse leaves the cell unchanged.
        ''' </summary>
        Private Sub CalendarJpTextBox_TextChanged(sender As Object, e As EventArgs) Handles CalendarJpTextBox.TextChanged
            Dim dateTimeValue As DateTime

            Try
                ' Guards the time before the grid attaches the control, when no cell can be found
                ' yet.
                If EditingControlDataGridView Is Nothing Then Exit Sub

                Dim myGrid As DataGridView = EditingControlDataGridView
                ' The current column's cell must be a date cell; any other type fails the
                ' DirectCast and is reported through the Catch.
                Dim aCell As CustumDataGridViewDatetimePickerCell = DirectCast(myGrid.Rows(EditingControlRowIndex).Cells(myGrid.CurrentCell.ColumnIndex), CustumDataGridViewDatetimePickerCell)

                If EditingControlFormattedValue Is Nothing Then
                    aCell.Value = Nothing
                Else
                    ' The date is read back through EditingControlFormattedValue, that is
                    ' GetValue, so the text of the control's current value is what DateTryParse
                    ' checks.
                    If (DateTryParse(EditingControlFormattedValue.ToString(), dateTimeValue)) Then
                        ' The cell value is set during editing, before the grid commits, so other
                        ' code sees the new date straight away.
                        aCell.Value = DateNormalFormat(dateTimeValue)
                        valueChanged = True
                        Me._dataGridView.NotifyCurrentCellDirty(True)
                    End If
                End If

            Catch ex As Exception
                Call ErrorCatch.ErrorCall(ex, True)
            End Try
        End Sub

    End Class

    ''' <summary>
    ''' マスタ編集ダイアログ用列定義
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CustomDataGridViewEditDialogColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' Passed to the master-edit dialog so it knows which kind of master list to show.
        ''' </summary>
        Public Property MasterType() As GlobalConst.マスタ種別

        ''' <summary>
        ''' Creates the column with a CustomDataGridViewEditDialogCell template, so each row's cell
        ''' can open the dialog.
        ''' </summary>
        Public Sub New()
            MyBase.New(New CustomDataGridViewEditDialogCell())
        End Sub


        ''' <summary>
        ''' Returns the template the setter accepted, so it is always a dialog cell.
        ''' </summary>
        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)

                ' Rejects other cell types, and Nothing as well. ShowEditDialog relies on the
                ' column being a CustomDataGridViewEditDialogColumn, and the grid relies on the
                ' cell type.
                If Not TypeOf value Is CustomDataGridViewEditDialogCell Then

                    Throw New InvalidCastException("CustomDataGridViewEditDialogCellオブジェクトを指定してください。")
                End If

                MyBase.CellTemplate = value
            End Set
        End Property


    End Class
    ''' <summary>
    ''' マスタ編集セル
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CustomDataGridViewEditDialogCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' Wrapping is on, so values returned from the dialog can span several lines in the cell.
        ''' </summary>
        Public Sub New()
            Me.Style.WrapMode = DataGridViewTriState.True
        End Sub

        ''' <summary>
        ''' _valueChanged and _resultValue are written only in ShowEditDialog, and only after an OK
        ''' result with a different value.
        ''' </summary>
        Private _valueChanged As Boolean
        Private _resultValue As String

        ''' <summary>
        ''' Object lets the cell hold whatever value its owner assigns.
        ''' </summary>
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                Return GetType(Object)
            End Get
        End Property

        ''' <summary>
        ''' True once a dialog returned a value different from the cell's text.
        ''' </summary>
        Public ReadOnly Property ValueChanged() As Boolean
            Get
                Return _valueChanged
            End Get
        End Property

        ''' <summary>
        ''' Holds the dialog's ReturnValue. The cell's Value itself is not changed here, so the
        ''' owner has to copy this across.
        ''' </summary>
        Public ReadOnly Property ResultValue() As String
            Get
                Return _resultValue
            End Get
        End Property

        ''' <summary>
        ''' Opens the dialog modally with the current value as text, the column's MasterType and the
        ''' マスタ設定画面 request type. The Using block disposes the dialog on every path. The owning
        ''' column must be a CustomDataGridViewEditDialogColumn, or the CType throws.
        ''' </summary>
        Public Sub ShowEditDialog()
            Dim header As String = Me.OwningColumn.HeaderText
            Using dlg As New マスタ編集ダイアログ(Convert.ToString(Me.Value), CType(Me.OwningColumn, CustomDataGridViewEditDialogColumn).MasterType, マスタ編集ダイアログ.RequestTypes.マスタ設定画面)
                ' Cancelling or closing the dialog records nothing and leaves the cell clean.
                If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The result is recorded only when the dialog returned something different
                    ' from the current value as text. A cell whose Value is Nothing compares as
                    ' an empty string.
                    If Convert.ToString(Me.Value) <> dlg.ReturnValue Then
                        _resultValue = dlg.ReturnValue
                        _valueChanged = True
                    End If
                    ' The cell is marked dirty after every OK, even when the value matched and
                    ' nothing was recorded.
                    Me.DataGridView.NotifyCurrentCellDirty(True)
                End If
            End Using
        End Sub

        'でマスタの一覧を表示し、選択して編集を促す
    End Class

    ''' <summary>
    ''' The grid always uses the application default font at 9 points; it cannot be changed to any
    ''' other font.
    ''' </summary>
    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(value As Font)
            ' The assigned value is ignored, so any Font assignment resets the font to the
            ' default.
            MyBase.Font = New Font(GlobalConst.ApplicationDefaultFont, 9)
        End Set
    End Property

    ''' <summary>
    ''' Member names are used as XML element names in SpecificProcessItemsAdd, so each name must
    ''' match a child element of the entries in the 特定工程 master file.
    ''' </summary>
    Public Enum SpecificType
        確認申請
        中間検査
        完了検査
    End Enum


#End Region

    ''' <summary>
    ''' Sets up the grid: forced font, columns defined only by code or the designer, and no row
    ''' resizing or deleting by the user.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        ' Assigning the property to itself runs the overridden setter, which replaces the
        ' inherited font with the application default at 9 points.
        Me.Font = Me.Font

        ' Binding a data source will not add columns; only columns declared beforehand appear,
        ' bound through their DataPropertyName.
        Me.AutoGenerateColumns = False

        ' Row heights are fixed and users cannot delete rows; deleting has to be done in code.
        Me.AllowUserToResizeRows = False
        Me.AllowUserToDeleteRows = False

    End Sub

    ''' <summary>
    ''' After each data-source change, every column is restyled. Selection colours match the normal
    ''' colours so selected cells look unselected, the font is reset, and button columns are given a
    ''' fixed width.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
        Try
            MyBase.OnDataSourceChanged(e)

            For Each col As DataGridViewColumn In Me.Columns
                ' Copying BackColor and ForeColor into the selection colours hides the selection
                ' highlight for every column.
                col.DefaultCellStyle.SelectionBackColor = col.DefaultCellStyle.BackColor
                col.DefaultCellStyle.SelectionForeColor = col.DefaultCellStyle.ForeColor
                ' A new Font object is created for each column on every call.
                col.DefaultCellStyle.Font = New Font(GlobalConst.ApplicationDefaultFont, 9)
                'ボタンセルの場合サイズ変更不可
                If col.CellType Is GetType(DataGridViewButtonCell) Then
                    col.Resizable = DataGridViewTriState.False
                End If
            Next
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the data-source styling after each batch of added rows, over every column rather
    ''' than only the new rows. Stock combo columns also get the Popup look here.
    ''' </summary>
    Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
        Try
            MyBase.OnRowsAdded(e)

            For Each col As DataGridViewColumn In Me.Columns
                col.DefaultCellStyle.SelectionBackColor = col.DefaultCellStyle.BackColor
                col.DefaultCellStyle.SelectionForeColor = col.DefaultCellStyle.ForeColor
                col.DefaultCellStyle.Font = New Font(GlobalConst.ApplicationDefaultFont, 9)

                'ボタンセルの場合サイズ変更不可
                If col.CellType Is GetType(DataGridViewButtonCell) Then
                    col.Resizable = DataGridViewTriState.False
                ElseIf col.CellType Is GetType(DataGridViewComboBoxCell) Then
                    ' The exact CellType test excludes CustumDataGridViewComboBoxCell, which sets
                    ' Popup in its own constructor. The DirectCast assumes a column with a stock
                    ' combo cell type is a DataGridViewComboBoxColumn.
                    DirectCast(col, DataGridViewComboBoxColumn).FlatStyle = FlatStyle.Popup
                End If
            Next
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    'ビュープロパティのIME設定反映
    Protected Overrides Sub OnImeModeChanged(e As EventArgs)
        ' When the grid's IME mode is changed, for example by the user toggling the IME, the mode
        ' required by the current column is restored. Setting ImeMode here raises this handler
        ' again, but the inequality tests make the nested call do nothing, so no loop follows.
        Try
            MyBase.OnImeModeChanged(e)

            'カレント未設定の場合
            If Me.CurrentCell Is Nothing Then Exit Sub
            ' Header cells and a missing current cell have no column rule to apply.
            If Me.CurrentCell.RowIndex = -1 Then Exit Sub
            If Me.CurrentCell.ColumnIndex = -1 Then Exit Sub

            ' The exact CellType test matches only columns built on the stock text-box cell. The
            ' date and dialog cells derive from it but have their own types, so they do not match.
            ' TypeOf then also picks up the Ex subclasses through their Hiragana and KatakanaHalf
            ' bases.
            If Me(Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewTextBoxCell) Then
                If TypeOf Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnAlpha Then
                    If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode Then
                        Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode
                    End If
                ElseIf TypeOf Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnHiragana Then
                    If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode Then
                        Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode
                    End If
                ElseIf TypeOf Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnKatakana Then
                    If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode Then
                        Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode
                    End If
                ElseIf TypeOf Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnKatakanaHalf Then
                    If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode Then
                        Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode
                    End If
                ElseIf TypeOf Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnDisable Then
                    If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnDisable).ImeMode Then
                        Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnDisable).ImeMode
                    End If
                End If

                '-----------------------------------------------------------------
            ElseIf Me(Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex).OwningColumn.CellType Is GetType(CustumDataGridViewComboBoxCell) Then
                ' Assumes a column of CustumDataGridViewComboBoxCell is a
                ' CustumDataGridViewComboBoxColumn; otherwise the cast fails and the Catch reports
                ' it.
                If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn).ImeMode Then
                    Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn).ImeMode
                End If

                '-----------------------------------------------------------------
            ElseIf Me(Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewMaskedTextBoxCell) Then
                ' Masked cells take the column's settable ImeMode, which is Alpha unless changed.
                If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomMaskedTextBoxColumn).ImeMode Then
                    Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomMaskedTextBoxColumn).ImeMode
                End If
            End If

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''セルのIME設定をビュープロパティ設定から反映
    Protected Overrides Sub OnCellEnter(e As DataGridViewCellEventArgs)
        ' Applies the entered cell's IME rule to the whole grid. Text columns take their fixed
        ' mode, other plain text columns turn the IME Off, date cells disable it, and combo and
        ' masked cells use the mode set on their column.
        Try
            MyBase.OnCellEnter(e)
            ' Header row or header column events carry -1 and are ignored.
            If e.RowIndex = -1 Then Exit Sub
            If e.ColumnIndex = -1 Then Exit Sub
            If Me(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewTextBoxCell) Then
                If TypeOf Columns(e.ColumnIndex) Is CustomTextBoxColumnAlpha Then
                    If Me.ImeMode <> CType(Columns(e.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode Then
                        Me.ImeMode = CType(Columns(e.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode
                    End If
                ElseIf TypeOf Columns(e.ColumnIndex) Is CustomTextBoxColumnHiragana Then
                    If Me.ImeMode <> CType(Columns(e.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode Then
                        Me.ImeMode = CType(Columns(e.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode
                    End If
                ElseIf TypeOf Columns(e.ColumnIndex) Is CustomTextBoxColumnKatakana Then
                    If Me.ImeMode <> CType(Columns(e.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode Then
                        Me.ImeMode = CType(Columns(e.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode
                    End If
                ElseIf TypeOf Columns(e.ColumnIndex) Is CustomTextBoxColumnKatakanaHalf Then
                    If Me.ImeMode <> CType(Columns(e.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode Then
                        Me.ImeMode = CType(Columns(e.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode
                    End If
                ElseIf TypeOf Columns(e.ColumnIndex) Is CustomTextBoxColumnDisable Then
                    If Me.ImeMode <> CType(Columns(e.ColumnIndex), CustomTextBoxColumnDisable).ImeMode Then
                        Me.ImeMode = CType(Columns(e.ColumnIndex), CustomTextBoxColumnDisable).ImeMode
                    End If
                Else
                    ' A plain text column that is none of the custom IME columns gets the IME
                    ' switched Off.
                    Me.ImeMode = Windows.Forms.ImeMode.Off
                End If
                '-----------------------------------------------------------------
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(CustumDataGridViewComboBoxCell) Then 'タイプ変更Doworkに不具合生じる
                If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn).ImeMode Then
                    Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn).ImeMode
                Else
                    Me.ImeMode = Windows.Forms.ImeMode.Off
                End If

                '-----------------------------------------------------------------
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(CustumDataGridViewDatetimePickerCell) Then
                ' Date cells always disable the IME, since the calendar control takes its input as
                ' typed text.
                Me.ImeMode = Windows.Forms.ImeMode.Disable
                '-----------------------------------------------------------------
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewMaskedTextBoxCell) Then
                ' Masked cells switch to the column's ImeMode when the grid is in a different
                ' mode.
                If Me.ImeMode <> CType(Columns(CurrentCell.ColumnIndex), CustomMaskedTextBoxColumn).ImeMode Then
                    Me.ImeMode = CType(Columns(CurrentCell.ColumnIndex), CustomMaskedTextBoxColumn).ImeMode
                Else
                    Me.ImeMode = Windows.Forms.ImeMode.Off
                End If
            End If
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' コンボボックス等の表示方法等を設定
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
        ' For stock combo cells, attaches a Delete-key handler to the editor. For master-dialog
        ' cells, editing ends at once, so their text cannot be typed into.
        Try
            MyBase.OnEditingControlShowing(e)
            If Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewComboBoxCell) Then
                'コンボボックスの場合入力コントロールのドロップ制限を無くす（あらゆる方法で入力を可能にする）
                Dim ctl As DataGridViewComboBoxEditingControl = DirectCast(e.Control, DataGridViewComboBoxEditingControl)
                ' The grid reuses one editing control, so the handler is removed before it is
                ' added. Without this, each new edit would attach another copy. Removing a handler
                ' that is not attached does nothing.
                RemoveHandler ctl.KeyDown, AddressOf dataGridViewComboBox_KeyDown
                AddHandler ctl.KeyDown, AddressOf dataGridViewComboBox_KeyDown
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(CustomDataGridViewEditDialogCell) Then
                ' Ending the edit as soon as the editor appears keeps dialog cells from being
                ' edited in place; their value comes from ShowEditDialog.
                EndEdit()
            End If
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Delete clears the stock combo's selection (SelectedIndex -1), so the user can empty a
    ''' drop-down-list cell that has no blank item.
    ''' </summary>
    Private Sub dataGridViewComboBox_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Delete Then
                DirectCast(sender, DataGridViewComboBoxEditingControl).SelectedIndex = -1
            End If
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    '''クリック入力設定（ダブルクリック編集モードに入らないように）
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnCellBeginEdit(ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        ' Only calls the base, so editing begins under the grid's normal EditMode rules.
        MyBase.OnCellBeginEdit(e)
    End Sub

    ''' <summary>
    ''' After editing a masked cell, a value that ReplaceMask reduces to an empty string is stored
    ''' as an empty string. This normalises entries such as mask literals with nothing typed in. The
    ''' cell mask takes precedence over the column mask, as elsewhere.
    ''' </summary>
    Private Sub NormalDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Me.CellEndEdit
        Try
            If TypeOf Me.Columns(e.ColumnIndex) Is CustomMaskedTextBoxColumn Then
                If TypeOf Me.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewMaskedTextBoxCell Then
                    Dim MaskInsteadOfThis As String = CType(Me.Rows(e.RowIndex).Cells(e.ColumnIndex), DataGridViewMaskedTextBoxCell).CellMask
                    If String.IsNullOrEmpty(MaskInsteadOfThis) Then MaskInsteadOfThis = CType(Me.Columns(e.ColumnIndex), CustomMaskedTextBoxColumn).Mask
                    ' A cell whose value is Nothing is left as Nothing.
                    If Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing Then
                        If String.IsNullOrEmpty(ReplaceMask(Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString, MaskInsteadOfThis)) Then
                            Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' No is a zero-based column index; an index out of range throws from the Columns collection.
    ''' </summary>
    Public Sub HeaderTextChange(No As Integer, Name As String)
        Me.Columns(No).HeaderText = Name
    End Sub

    ''' コンボボックス内容をXMLコンテナの内容に設定(Col単位)
    Public Sub ComboBoxItemsAdd(ByVal listName As String, ByVal gridComboBoxColumn As DataGridViewComboBoxColumn)
        ' The alias refers to the same column object, so items are added to the caller's column.
        Dim cboCell As DataGridViewComboBoxColumn = gridComboBoxColumn
        ' The path comes from AppSettings; this method only reads the file.
        Dim aFileCombo As String = AppSettings.GetFilePath_選択リスト
        Dim aXDocCombo As XDocument

        ' When the file is missing, nothing is added, not even the blank item, and no error is
        ' raised.
        If System.IO.File.Exists(aFileCombo) Then
            aXDocCombo = XDocument.Load(aFileCombo)
            ' A blank first item lets the user pick "no value". Calling this twice on the same
            ' column adds a second blank and a second copy of the list.
            cboCell.Items.Add("")
            ' Descendants searches at any depth, so every Item under any element named listName
            ' inside any 選択リスト element is added, in document order and with duplicates kept.
            For Each comboItem As XElement In aXDocCombo.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                cboCell.Items.Add(comboItem.Value)
            Next
        End If

    End Sub

    ''' <summary>
    ''' コンボボックス内容をXMLコンテナの内容に設定（各Row）
    ''' </summary>
    ''' <param name="listName">リスト識別名</param>
    ''' <remarks></remarks>
    Public Sub CellComboBoxItemsAdd(ByVal listName As String, ByRef cell As CustumDataGridViewComboBoxCell)
        ' Per-cell version of ComboBoxItemsAdd, with the same file and lookup. Only the given
        ' cell's own Items list changes, so each row can have its own list.
        Dim aFileCombo As String = AppSettings.GetFilePath_選択リスト
        Dim aXDocCombo As XDocument

        ' When the file is missing, the cell is left with whatever items it already had.
        If System.IO.File.Exists(aFileCombo) Then
            aXDocCombo = XDocument.Load(aFileCombo)
            cell.Items.Add("")
            ' For example, with listName "特定工程", every Item under a 特定工程 element is added after
            ' the blank.
            For Each comboItem As XElement In aXDocCombo.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                cell.Items.Add(comboItem.Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' コンボボックス内容をマスタデータ_特定工程の登録項目に設定（各Row）
    ''' </summary>
    ''' <param name="cell"></param>
    ''' <param name="type"></param>
    ''' <param name="group"></param>
    ''' <remarks></remarks>
    Public Sub SpecificProcessItemsAdd(ByRef cell As CustumDataGridViewComboBoxCell,
                             ByVal type As SpecificType, Optional group As String = Nothing)

        ' Deferred query: the file is read at Load, but filtering happens when the For Each
        ' enumerates it.
        Dim ret As IEnumerable(Of XElement)

        If System.IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程) Then
            ' Keeps top-level entries whose child named after the SpecificType member has the text
            ' "1" and whose 特定工程 child is non-empty. For example, with type 中間検査, an entry needs
            ' 中間検査 set to "1".
            ret = XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程).Elements().Where(Function(element) element.Element(type.ToString()).Value() = "1" AndAlso Not String.IsNullOrEmpty(element.<特定工程>.Value))
            If Not String.IsNullOrEmpty(group) Then
                ' Applied only when a group is given, narrowing the entries to those whose グループ
                ' equals it exactly.
                ret = ret.Where(Function(element) element.<グループ>.Value = group)
            End If
            For Each comboItem As XElement In ret
                cell.Items.Add(comboItem.<特定工程>.Value)
            Next
            ' The check uses the cell's total item count. When no master entry matched, the cell
            ' falls back to the 特定工程 list in the selection-list file, which brings its own leading
            ' blank.
            If cell.Items.Count = 0 Then
                CellComboBoxItemsAdd("特定工程", cell)
            Else
                '空白挿入
                cell.Items.Insert(0, "")
            End If
        End If
    End Sub

    ''' <summary>
    '''  和暦表示設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="colName">対象列名(元列 先列)</param>
    ''' <remarks></remarks>
    Public Sub Set和暦(sender As Object, e As DataGridViewCellEventArgs, colName As String)
        ' Checks the clicked cell, but parses the value in the same row's column named colName.
        ' The Japanese-era text goes to the column immediately to the right of the clicked one,
        ' for example from column 3 to column 4.
        If CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
            Dim tempDate As DateTime
            ' When the text does not parse as a date, the right-hand cell keeps its current value.
            If DateTime.TryParse(CType(sender, DataGridView).Rows(e.RowIndex).Cells(colName).Value.ToString, tempDate) Then
                CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value = DateJapaneseFormat(tempDate)
            End If
        Else
            ' A clicked cell with no value clears the neighbouring display cell to an empty
            ' string.
            CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value = String.Empty
        End If
    End Sub
End Class
