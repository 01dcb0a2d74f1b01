' Stand-in for NC.Fx.Windows.Forms.FxBody: a group of screen areas ("body") whose Fx controls are
' checked together (Verify), cleared together (ClearValue, ClearColor) and entered at DefaultFocus;
' the form's Bodys step from one body to the next.
Namespace NC.Fx.Windows.Forms

    ''' <summary>Arguments of FxBody.Verified (and of Verify); Cancel stops the move to the next body.</summary>
    Public Class FxBodyMoveEventArgs
        Inherits System.ComponentModel.CancelEventArgs

        ''' <summary>Stands for "no arguments"; Verify works on a fresh copy, so Empty never changes.</summary>
        Public Shared ReadOnly Empty As New FxBodyMoveEventArgs()
    End Class

    ''' <summary>One area registered in a body (designer: FxBodyControl.Target = a panel or control).</summary>
    Public Class FxBodyControl
        Public Property Target As Control
    End Class

    ''' <summary>A body: its registered areas, the control entered first and the checks of its controls.</summary>
    Public Class FxBody
        Inherits System.ComponentModel.Component

        Private ReadOnly _controls As New System.Collections.Generic.List(Of FxBodyControl)
        Private _enabled As Boolean = True
        Private _verifyTrigger As Control

        ''' <summary>Raised first by Verify; Cancel stops the check.</summary>
        Public Event Verifing As System.ComponentModel.CancelEventHandler
        ''' <summary>Raised when every control passed; Cancel makes Verify return False.</summary>
        Public Event Verified As System.EventHandler(Of FxBodyMoveEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>The registered areas.</summary>
        Public ReadOnly Property Controls As System.Collections.Generic.List(Of FxBodyControl)
            Get
                Return _controls
            End Get
        End Property

        ''' <summary>The control that gets the focus when the body is entered.</summary>
        Public Property DefaultFocus As Control

        ''' <summary>
        ''' The control whose Enter key (a button: click) verifies the body and, when it passes,
        ''' moves the form on to its next body.
        ''' </summary>
        Public Property VerifyTrigger As Control
            Get
                Return _verifyTrigger
            End Get
            Set(value As Control)
                If _verifyTrigger IsNot Nothing Then
                    RemoveHandler _verifyTrigger.KeyDown, AddressOf Trigger_KeyDown
                End If
                _verifyTrigger = value
                If value IsNot Nothing AndAlso Not TypeOf value Is ButtonBase Then
                    AddHandler value.KeyDown, AddressOf Trigger_KeyDown
                End If
            End Set
        End Property

        ''' <summary>Whether the body's areas take input.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each bc In _controls
                    If bc.Target Is Nothing Then Continue For
                    bc.Target.Enabled = value
                    ' A body entered anew starts with its controls enabled; the form's BodyMoved then turns off what its mode does not use.
                    If value Then
                        For Each c As Control In bc.Target.Controls
                            c.Enabled = True
                        Next
                    End If
                Next
            End Set
        End Property

        ''' <summary>The form whose Bodys hold this body (set by FxBodyCollection.Add).</summary>
        Friend Property Owner As FxForm

        ''' <summary>
        ''' Checks the body: every Fx control's Verifing in tab order, then the body's Verifing; False
        ''' (focus on the first failing control) when any cancels; else raises Verified(e) and returns
        ''' False when a handler cancelled it.
        ''' </summary>
        Public Function Verify(Optional e As FxBodyMoveEventArgs = Nothing) As Boolean
            ' The controls' own checks come first; the body's check sees only values that passed them.
            For Each c In FxControls()
                Dim ctl = DirectCast(c, Control)
                If Not ctl.Enabled Then Continue For
                If Not c.PerformVerify() Then
                    FxInput.MoveFocus(Sub()
                                          If TypeOf ctl Is FxPanel Then
                                              ctl.Select()
                                          Else
                                              ctl.Focus()
                                          End If
                                      End Sub)
                    Return False
                End If
            Next
            Dim start As New System.ComponentModel.CancelEventArgs()
            RaiseEvent Verifing(Me, start)
            If start.Cancel Then Return False
            Return RaiseVerified(e)
        End Function

        ''' <summary>Skips the control checks: raises Verifing and Verified only.</summary>
        Public Function VerifyNoValidation(Optional e As FxBodyMoveEventArgs = Nothing) As Boolean
            Dim start As New System.ComponentModel.CancelEventArgs()
            RaiseEvent Verifing(Me, start)
            If start.Cancel Then Return False
            Return RaiseVerified(e)
        End Function

        Private Function RaiseVerified(e As FxBodyMoveEventArgs) As Boolean
            Dim args = If(e Is Nothing OrElse e Is FxBodyMoveEventArgs.Empty, New FxBodyMoveEventArgs(), e)
            RaiseEvent Verified(Me, args)
            Return Not args.Cancel
        End Function

        ''' <summary>Removes the error marking of every control in the body.</summary>
        Public Sub ClearColor()
            For Each c In FxControls()
                c.ClearError()
            Next
        End Sub

        ''' <summary>Empties every control in the body (value labels included, captions kept).</summary>
        Public Sub ClearValue()
            For Each c In FxControls()
                c.ClearValue()
            Next
        End Sub

        ''' <summary>Puts the focus on DefaultFocus.</summary>
        Public Sub Focus()
            If DefaultFocus IsNot Nothing AndAlso DefaultFocus.CanFocus Then
                DefaultFocus.Focus()
            ElseIf DefaultFocus IsNot Nothing Then
                DefaultFocus.Select()
            End If
        End Sub

        ''' <summary>True when <paramref name="ctl"/> lies in one of the body's areas.</summary>
        Public Function Contains(ctl As Control) As Boolean
            For Each bc In _controls
                Dim t = bc.Target
                If t Is Nothing Then Continue For
                If t Is ctl OrElse t.Contains(ctl) Then Return True
            Next
            Return False
        End Function

        ''' <summary>The Fx controls of the body's areas, each area in tab order, depth first.</summary>
        Friend Function FxControls() As System.Collections.Generic.List(Of IFxVerifiable)
            Dim list As New System.Collections.Generic.List(Of IFxVerifiable)
            For Each bc In _controls
                If bc.Target IsNot Nothing Then Collect(bc.Target, list)
            Next
            Return list
        End Function

        Private Shared Sub Collect(ctl As Control, list As System.Collections.Generic.List(Of IFxVerifiable))
            Dim v = TryCast(ctl, IFxVerifiable)
            If v IsNot Nothing AndAlso Not list.Contains(v) Then list.Add(v)
            Dim children As New System.Collections.Generic.List(Of Control)
            For Each child As Control In ctl.Controls
                children.Add(child)
            Next
            children.Sort(Function(a, b) a.TabIndex.CompareTo(b.TabIndex))
            For Each child In children
                Collect(child, list)
            Next
        End Sub

        Private Sub Trigger_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter OrElse e.Modifiers <> Keys.None Then Return
            If Not _enabled Then Return
            If Verify() AndAlso Owner IsNot Nothing Then
                e.Handled = True
                Owner.Bodys.MoveFrom(Me)
            End If
        End Sub
    End Class

    ''' <summary>The bodies of a form in order; one of them is the current body.</summary>
    Public Class FxBodyCollection
        Inherits System.Collections.ObjectModel.Collection(Of FxBody)

        Private ReadOnly _owner As FxForm
        Private _index As Integer = -1

        Friend Sub New(owner As FxForm)
            _owner = owner
        End Sub

        ''' <summary>Index of the current body (-1 before any move).</summary>
        Public ReadOnly Property CurrentIndex As Integer
            Get
                Return _index
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As FxBody)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Owner = _owner
        End Sub

        ''' <summary>Makes the first body current: it alone takes input, with the focus on its DefaultFocus.</summary>
        Public Sub MoveFirst()
            MoveTo(0)
        End Sub

        ''' <summary>Makes the next body current (the last one stays current).</summary>
        Public Sub MoveNext()
            MoveTo(System.Math.Min(_index + 1, Me.Count - 1))
        End Sub

        Friend Sub MoveFrom(body As FxBody)
            Dim i = Me.IndexOf(body)
            If i >= 0 AndAlso i < Me.Count - 1 Then MoveTo(i + 1)
        End Sub

        Private Sub MoveTo(index As Integer)
            If Me.Count = 0 OrElse index < 0 Then Return
            _index = index
            FxInput.MoveFocus(Sub()
                                  If Me.Count > 1 Then Me(index).Enabled = True
                                  Me(index).Focus()
                                  If Me.Count > 1 Then
                                      For i = 0 To Me.Count - 1
                                          If i <> index Then Me(i).Enabled = False
                                      Next
                                  End If
                              End Sub)
            If _owner IsNot Nothing Then _owner.RaiseBodyMoved(index)
        End Sub
    End Class

End Namespace
