' Stand-in for the NC.Fx edit controls (NC.Fx.Windows.Forms): WinForms controls with the Value the
' screens read and write, the input limits the designers set, the Verifing/Verified checks raised
' when the control is left or its body is verified, and the error marking (colour + tooltip).
Namespace NC.Fx.Windows.Forms

    ''' <summary>What an FxBody asks of the Fx controls it holds.</summary>
    Public Interface IFxVerifiable
        ''' <summary>Raises Verifing (and Verified when not cancelled); False when a handler cancelled.</summary>
        Function PerformVerify() As Boolean
        ''' <summary>Removes the error marking.</summary>
        Sub ClearError()
        ''' <summary>Empties the value (or puts back the designer's DefaultValue).</summary>
        Sub ClearValue()
    End Interface

    ''' <summary>Error marking shared by the Fx controls: error colour and a tooltip with the message.</summary>
    Public NotInheritable Class FxErrorMarker

        ''' <summary>The background colour of a control in error.</summary>
        Public Shared Property ErrorBackColor As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 192, 192)

        Private Shared ReadOnly _tip As New ToolTip()
        Private Shared ReadOnly _saved As New System.Collections.Generic.Dictionary(Of Control, System.Drawing.Color)

        Private Sub New()
        End Sub

        ''' <summary>True while <paramref name="ctl"/> is marked by SetError.</summary>
        Public Shared Function HasError(ctl As Control) As Boolean
            Return _saved.ContainsKey(ctl)
        End Function

        Public Shared Sub SetError(ctl As Control, message As NC.Fx.Utilities.Message.IMessage)
            If Not _saved.ContainsKey(ctl) Then
                _saved(ctl) = ctl.BackColor
                AddHandler ctl.Disposed, AddressOf Forget
            End If
            ctl.BackColor = ErrorBackColor
            _tip.SetToolTip(ctl, If(message Is Nothing, "", message.Text))
        End Sub

        Public Shared Sub ClearError(ctl As Control)
            Dim color As System.Drawing.Color
            If _saved.TryGetValue(ctl, color) Then
                _saved.Remove(ctl)
                RemoveHandler ctl.Disposed, AddressOf Forget
                ctl.BackColor = color
            End If
            _tip.SetToolTip(ctl, Nothing)
        End Sub

        Private Shared Sub Forget(sender As Object, e As System.EventArgs)
            _saved.Remove(DirectCast(sender, Control))
        End Sub
    End Class

    ''' <summary>Text box with input limits, checks and error marking.</summary>
    Public Class FxTextBox
        Inherits TextBox
        Implements IFxVerifiable

        ''' <summary>Raised when the box is left or its body verifies; set Cancel to refuse the value.</summary>
        Public Event Verifing As System.ComponentModel.CancelEventHandler
        ''' <summary>Raised after a Verifing that nobody cancelled.</summary>
        Public Event Verified As System.EventHandler

        Public Property InputMode As EditControl.InputModeArgs = EditControl.InputModeArgs.None
        Public Property PermitType As EditControl.PermitTypeArgs = EditControl.PermitTypeArgs.NoCheck
        ''' <summary>Whether spaces may be typed.</summary>
        Public Property AllowSpace As Boolean = True
        ''' <summary>Whether only characters Shift_JIS can store may be typed.</summary>
        Public Property AllowShiftJisOnly As Boolean
        Public Property DefaultValue As String = ""
        Public Property DisplayName As String = ""
        Public Property MappingName As String = ""

        ''' <summary>The text as the screens read and write it.</summary>
        <System.ComponentModel.Browsable(False)>
        Public Property Value As String
            Get
                Return Me.Text
            End Get
            Set(value As String)
                Me.Text = If(value, "")
            End Set
        End Property

        ' The designers size a box with a width sample such as "Ｋ（３０）－－…Ｋ" or "K(20)--…K"; it is no value.
        Private Shared ReadOnly WidthSample As New System.Text.RegularExpressions.Regex("^Ｋ（[０-９]+）－*Ｋ$|^K\([0-9]+\)-*K$")

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = If(value IsNot Nothing AndAlso WidthSample.IsMatch(value), "", value)
            End Set
        End Property

        Public Sub SetError(message As NC.Fx.Utilities.Message.IMessage)
            FxErrorMarker.SetError(Me, message)
        End Sub

        Public Sub ClearError() Implements IFxVerifiable.ClearError
            FxErrorMarker.ClearError(Me)
        End Sub

        Public Sub ClearValue() Implements IFxVerifiable.ClearValue
            Me.Value = DefaultValue
        End Sub

        Public Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Dim e As New System.ComponentModel.CancelEventArgs()
            ClearError()
            RaiseEvent Verifing(Me, e)
            If e.Cancel Then Return False
            RaiseEvent Verified(Me, System.EventArgs.Empty)
            Return True
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not FxInput.Accepts(e.KeyChar, InputMode, PermitType, AllowSpace, AllowShiftJisOnly) Then
                e.Handled = True
                Return
            End If
            e.KeyChar = EditControl.InputRule.Convert(e.KeyChar, InputMode)
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            ' The button was released while the press moved the focus (a LostFocus handler that pumps messages):
            ' WinForms then takes no capture; Mono keeps it and the next click elsewhere would come to this box.
            If Control.MouseButtons = MouseButtons.None Then Me.Capture = False
        End Sub

        Private ReadOnly _leave As New LeaveCheck

        Protected Overrides Sub OnEnter(e As System.EventArgs)
            _leave.Entered()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            MyBase.OnValidating(e)
            _leave.Validating(e, AddressOf ClearError, Sub(args) RaiseEvent Verifing(Me, args))
        End Sub

        Protected Overrides Sub OnValidated(e As System.EventArgs)
            MyBase.OnValidated(e)
            _leave.Validated(Sub() RaiseEvent Verified(Me, System.EventArgs.Empty))
        End Sub
    End Class

    ''' <summary>Text box for numbers: digits (with sign and point) only; Value is the text.</summary>
    Public Class FxNumericBox
        Inherits FxTextBox

        Private _disabledBackColor As System.Drawing.Color = System.Drawing.SystemColors.Control
        Private _enabledBackColor As System.Drawing.Color = System.Drawing.Color.Empty

        Public Sub New()
            Me.PermitType = EditControl.PermitTypeArgs.Numeric
            Me.AllowSpace = False
            Me.TextAlign = HorizontalAlignment.Right
        End Sub

        ''' <summary>The number as typed, without the group separators FormatString shows.</summary>
        Public Shadows Property Value As String
            Get
                Return Me.Text.Replace(",", "")
            End Get
            Set(value As String)
                Dim d As Decimal
                If Not String.IsNullOrEmpty(FormatString) AndAlso Decimal.TryParse(value, d) Then
                    Me.Text = d.ToString(FormatString)
                Else
                    Me.Text = If(value, "")
                End If
            End Set
        End Property

        ''' <summary>Format of the shown number (a .NET numeric format, e.g. "#,##0"), applied when left.</summary>
        Public Property FormatString As String = ""

        ''' <summary>The background colour while the box is disabled.</summary>
        Public Property DisabledBackColor As System.Drawing.Color
            Get
                Return _disabledBackColor
            End Get
            Set(value As System.Drawing.Color)
                _disabledBackColor = value
                If Not Me.Enabled Then Me.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Sign and decimal point only where a number can take them.
            If e.KeyChar = "-"c AndAlso (Me.SelectionStart <> 0 OrElse Me.Text.Contains("-")) Then e.Handled = True : Return
            If e.KeyChar = "."c AndAlso Me.Text.Contains(".") Then e.Handled = True : Return
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As System.EventArgs)
            If Me.Enabled Then
                If Not _enabledBackColor.IsEmpty Then Me.BackColor = _enabledBackColor
            Else
                _enabledBackColor = Me.BackColor
                Me.BackColor = _disabledBackColor
            End If
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnValidated(e As System.EventArgs)
            Dim d As Decimal
            If Not String.IsNullOrEmpty(FormatString) AndAlso Decimal.TryParse(Me.Text, d) Then
                Me.Text = d.ToString(FormatString)
            End If
            MyBase.OnValidated(e)
        End Sub
    End Class

    ''' <summary>
    ''' Text box for a date. It shows "yyyy/MM/dd"; Value is "yyyyMMdd" (callers cut it with
    ''' Substring(0, 4)/(4, 2)/(6, 2)), or "" when the box holds no date. Value takes either form.
    ''' </summary>
    Public Class FxDateBox
        Inherits FxTextBox

        Public Sub New()
            Me.PermitType = EditControl.PermitTypeArgs.HanNumberOnly Or EditControl.PermitTypeArgs.HanSymbol
            Me.AllowSpace = False
            Me.MaxLength = 10
        End Sub

        Public Shadows Property Value As String
            Get
                Dim d As Date
                If TryParseDate(Me.Text, d) Then Return d.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                Return ""
            End Get
            Set(value As String)
                Dim d As Date
                If TryParseDate(value, d) Then
                    Me.Text = d.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture)
                Else
                    Me.Text = If(value, "")
                End If
            End Set
        End Property

        Private Shared Function TryParseDate(s As String, ByRef d As Date) As Boolean
            If String.IsNullOrEmpty(s) Then Return False
            Dim formats = {"yyyy/MM/dd", "yyyy/M/d", "yyyyMMdd", "yyyy-MM-dd", "yyyy/MM/dd HH:mm:ss"}
            If Date.TryParseExact(s.Trim(), formats, System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, d) Then Return True
            Return Date.TryParse(s, d)
        End Function

        Protected Overrides Sub OnValidated(e As System.EventArgs)
            Dim d As Date
            If TryParseDate(Me.Text, d) Then Me.Text = d.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture)
            MyBase.OnValidated(e)
        End Sub
    End Class

    ''' <summary>Combo box; Value is the selected value (or the text when it has no value list).</summary>
    Public Class FxComboBox
        Inherits ComboBox
        Implements IFxVerifiable

        Public Event Verifing As System.ComponentModel.CancelEventHandler
        Public Event Verified As System.EventHandler

        ''' <summary>The value ClearValue puts back.</summary>
        Public Property DefaultValue As String = ""
        Public Property DisplayName As String = ""
        Public Property MappingName As String = ""

        <System.ComponentModel.Browsable(False)>
        Public Property Value As String
            Get
                If Me.SelectedIndex >= 0 AndAlso Not String.IsNullOrEmpty(Me.ValueMember) AndAlso Me.SelectedValue IsNot Nothing Then
                    Return Me.SelectedValue.ToString()
                End If
                Return Me.Text
            End Get
            Set(value As String)
                If value Is Nothing Then value = ""
                If Not String.IsNullOrEmpty(Me.ValueMember) AndAlso Me.DataSource IsNot Nothing Then
                    Me.SelectedValue = value
                    If Me.SelectedIndex >= 0 AndAlso Me.SelectedValue IsNot Nothing AndAlso Me.SelectedValue.ToString() = value Then Return
                End If
                Dim index = Me.FindStringExact(value)
                If index >= 0 Then
                    Me.SelectedIndex = index
                ElseIf value = "" Then
                    Me.SelectedIndex = -1
                    If Me.DropDownStyle <> ComboBoxStyle.DropDownList Then Me.Text = ""
                ElseIf Me.DropDownStyle <> ComboBoxStyle.DropDownList Then
                    Me.SelectedIndex = -1
                    Me.Text = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The value is taken as the ValueMember column's type first: .NET finds an Integer 2 among
        ''' Int16 values through the data view, Mono's ComboBox only by the exact type.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        Public Shadows Property SelectedValue As Object
            Get
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                Dim prop As System.ComponentModel.PropertyDescriptor = Nothing
                If value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso value.ToString() <> "" AndAlso Me.DataManager IsNot Nothing AndAlso Not String.IsNullOrEmpty(Me.ValueMember) Then
                    prop = Me.DataManager.GetItemProperties().Find(Me.ValueMember, True)
                End If
                If prop IsNot Nothing AndAlso prop.PropertyType IsNot value.GetType() AndAlso prop.PropertyType IsNot GetType(Object) Then
                    Try
                        value = Convert.ChangeType(value, prop.PropertyType, System.Globalization.CultureInfo.InvariantCulture)
                    Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    End Try
                End If
                MyBase.SelectedValue = value
            End Set
        End Property

        Public Sub SetError(message As NC.Fx.Utilities.Message.IMessage)
            FxErrorMarker.SetError(Me, message)
        End Sub

        Public Sub ClearError() Implements IFxVerifiable.ClearError
            FxErrorMarker.ClearError(Me)
        End Sub

        Public Sub ClearValue() Implements IFxVerifiable.ClearValue
            Me.Value = DefaultValue
        End Sub

        Public Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Dim e As New System.ComponentModel.CancelEventArgs()
            ClearError()
            RaiseEvent Verifing(Me, e)
            If e.Cancel Then Return False
            RaiseEvent Verified(Me, System.EventArgs.Empty)
            Return True
        End Function

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            ' The designers set DrawMode = OwnerDrawFixed: draw each item as its text.
            MyBase.OnDrawItem(e)
            If e.Index < 0 Then Return
            e.DrawBackground()
            Dim color = If((e.State And DrawItemState.Selected) <> 0, System.Drawing.SystemColors.HighlightText, Me.ForeColor)
            Using brush As New System.Drawing.SolidBrush(color)
                e.Graphics.DrawString(Me.GetItemText(Me.Items(e.Index)), e.Font, brush, e.Bounds.X, e.Bounds.Y)
            End Using
            e.DrawFocusRectangle()
        End Sub

        Private ReadOnly _leave As New LeaveCheck

        Protected Overrides Sub OnEnter(e As System.EventArgs)
            _leave.Entered()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            MyBase.OnValidating(e)
            _leave.Validating(e, AddressOf ClearError, Sub(args) RaiseEvent Verifing(Me, args))
        End Sub

        Protected Overrides Sub OnValidated(e As System.EventArgs)
            MyBase.OnValidated(e)
            _leave.Validated(Sub() RaiseEvent Verified(Me, System.EventArgs.Empty))
        End Sub
    End Class

    ''' <summary>Check box; Value is DefaultValue when checked, "" otherwise.</summary>
    Public Class FxCheckBox
        Inherits CheckBox
        Implements IFxVerifiable

        Public Event Verifing As System.ComponentModel.CancelEventHandler
        Public Event Verified As System.EventHandler

        ''' <summary>The value the box stands for when checked.</summary>
        Public Property DefaultValue As String = ""
        Public Property DisplayName As String = ""
        Public Property MappingName As String = ""

        Public Property Value As String
            Get
                Return If(Me.Checked, DefaultValue, "")
            End Get
            Set(value As String)
                Me.Checked = Not String.IsNullOrEmpty(value) AndAlso value = DefaultValue
            End Set
        End Property

        Public Sub SetError(message As NC.Fx.Utilities.Message.IMessage)
            FxErrorMarker.SetError(Me, message)
        End Sub

        Public Sub ClearError() Implements IFxVerifiable.ClearError
            FxErrorMarker.ClearError(Me)
        End Sub

        Public Sub ClearValue() Implements IFxVerifiable.ClearValue
            Me.Checked = False
        End Sub

        Public Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Dim e As New System.ComponentModel.CancelEventArgs()
            ClearError()
            RaiseEvent Verifing(Me, e)
            If e.Cancel Then Return False
            RaiseEvent Verified(Me, System.EventArgs.Empty)
            Return True
        End Function

        Private ReadOnly _leave As New LeaveCheck

        Protected Overrides Sub OnEnter(e As System.EventArgs)
            _leave.Entered()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            MyBase.OnValidating(e)
            _leave.Validating(e, AddressOf ClearError, Sub(args) RaiseEvent Verifing(Me, args))
        End Sub

        Protected Overrides Sub OnValidated(e As System.EventArgs)
            MyBase.OnValidated(e)
            _leave.Validated(Sub() RaiseEvent Verified(Me, System.EventArgs.Empty))
        End Sub
    End Class

    ''' <summary>Radio button; Value is DefaultValue when checked, "" otherwise.</summary>
    Public Class FxRadioButton
        Inherits RadioButton

        ''' <summary>The value the button stands for when checked.</summary>
        Public Property DefaultValue As String = ""
        Public Property DisplayName As String = ""

        Public Property Value As String
            Get
                Return If(Me.Checked, DefaultValue, "")
            End Get
            Set(value As String)
                Me.Checked = Not String.IsNullOrEmpty(value) AndAlso value = DefaultValue
            End Set
        End Property
    End Class

    ''' <summary>Label; Value is its text. ItemHeadline marks a caption (kept by ClearValue).</summary>
    Public Class FxLabel
        Inherits Label
        Implements IFxVerifiable

        ''' <summary>True for a caption label; False for a label showing a value.</summary>
        Public Property ItemHeadline As Boolean
        Public Property MappingName As String = ""

        Public Property Value As String
            Get
                Return Me.Text
            End Get
            Set(value As String)
                Me.Text = If(value, "")
            End Set
        End Property

        Private Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Return True
        End Function

        Private Sub ClearError() Implements IFxVerifiable.ClearError
        End Sub

        Private Sub ClearValue() Implements IFxVerifiable.ClearValue
            If Not ItemHeadline Then Me.Text = ""
        End Sub
    End Class

    ''' <summary>Button.</summary>
    Public Class FxButton
        Inherits Button
    End Class

    ''' <summary>Panel with a Verifing check of its own, raised when its body verifies.</summary>
    Public Class FxPanel
        Inherits Panel
        Implements IFxVerifiable

        Public Event Verifing As System.ComponentModel.CancelEventHandler
        Public Event Verified As System.EventHandler

        Public Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Dim e As New System.ComponentModel.CancelEventArgs()
            ClearError()
            RaiseEvent Verifing(Me, e)
            If e.Cancel Then Return False
            RaiseEvent Verified(Me, System.EventArgs.Empty)
            Return True
        End Function

        Private Sub ClearError() Implements IFxVerifiable.ClearError
        End Sub

        Private Sub ClearValue() Implements IFxVerifiable.ClearValue
        End Sub
    End Class

    ''' <summary>Group box of radio buttons; Value is the DefaultValue of its checked FxRadioButton.</summary>
    Public Class FxGroupBox
        Inherits GroupBox
        Implements IFxVerifiable

        ''' <summary>The value ClearValue puts back.</summary>
        Public Property DefaultValue As String = ""
        Public Property MappingName As String = ""

        Public Property Value As String
            Get
                For Each r In Radios()
                    If r.Checked Then Return r.DefaultValue
                Next
                Return ""
            End Get
            Set(value As String)
                For Each r In Radios()
                    r.Checked = Not String.IsNullOrEmpty(value) AndAlso r.DefaultValue = value
                Next
            End Set
        End Property

        Private Iterator Function Radios() As System.Collections.Generic.IEnumerable(Of FxRadioButton)
            For Each c As Control In Me.Controls
                Dim r = TryCast(c, FxRadioButton)
                If r IsNot Nothing Then Yield r
            Next
        End Function

        Private Function PerformVerify() As Boolean Implements IFxVerifiable.PerformVerify
            Return True
        End Function

        Public Sub ClearError() Implements IFxVerifiable.ClearError
            FxErrorMarker.ClearError(Me)
        End Sub

        Public Sub ClearValue() Implements IFxVerifiable.ClearValue
            Me.Value = DefaultValue
        End Sub
    End Class

    ''' <summary>
    ''' The check an Fx input runs when the user leaves it: Verifing on leaving (a cancelled check keeps the
    ''' focus when the user leaves by keyboard; a mouse click elsewhere is let through, the control staying
    ''' marked), then Verified when nobody cancelled. Only a control the user was in is checked (a closing form
    ''' validates every control).
    ''' </summary>
    Friend NotInheritable Class LeaveCheck
        Private _entered As Boolean
        Private _leaveFailed As Boolean

        Public Sub Entered()
            _entered = True
        End Sub

        Public Sub Validating(e As System.ComponentModel.CancelEventArgs, clearError As System.Action, verifing As System.Action(Of System.ComponentModel.CancelEventArgs))
            _leaveFailed = False
            If e.Cancel OrElse FxInput.FocusMovedByFramework OrElse Not _entered Then Return
            clearError()
            verifing(e)
            _leaveFailed = e.Cancel
            If e.Cancel AndAlso Control.MouseButtons <> System.Windows.Forms.MouseButtons.None Then e.Cancel = False
        End Sub

        Public Sub Validated(verified As System.Action)
            If Not _leaveFailed AndAlso Not FxInput.FocusMovedByFramework AndAlso _entered Then verified()
            _entered = False
        End Sub
    End Class

    ''' <summary>The typing rule shared by the Fx edit controls.</summary>
    Friend NotInheritable Class FxInput

        ''' <summary>True while a body move or a failed Verify sets the focus: leaving a control then checks nothing.</summary>
        Friend Shared FocusMovedByFramework As Boolean

        ''' <summary>Runs <paramref name="move"/> (a focus change) without the leave checks.</summary>
        Friend Shared Sub MoveFocus(move As System.Action)
            Dim before = FocusMovedByFramework
            FocusMovedByFramework = True
            Try
                move()
            Finally
                FocusMovedByFramework = before
            End Try
        End Sub
        Private Shared _sjis As System.Text.Encoding
        Private Shared _sjisTried As Boolean

        Friend Shared Function Accepts(ch As Char, mode As EditControl.InputModeArgs, permit As EditControl.PermitTypeArgs, allowSpace As Boolean, shiftJisOnly As Boolean) As Boolean
            If Not EditControl.InputRule.Accepts(ch, mode, permit, allowSpace) Then Return False
            If shiftJisOnly AndAlso Not Char.IsControl(ch) Then
                Dim enc = ShiftJis()
                If enc IsNot Nothing Then
                    Dim back = enc.GetString(enc.GetBytes(New Char() {ch}))
                    If back <> ch.ToString() Then Return False
                End If
            End If
            Return True
        End Function

        Private Shared Function ShiftJis() As System.Text.Encoding
            If Not _sjisTried Then
                _sjisTried = True
                Try
                    _sjis = System.Text.Encoding.GetEncoding("Shift_JIS", System.Text.EncoderFallback.ReplacementFallback, System.Text.DecoderFallback.ReplacementFallback)
                Catch ex As System.Exception
                    _sjis = Nothing
                End Try
            End If
            Return _sjis
        End Function
    End Class

End Namespace
