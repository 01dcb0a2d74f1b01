' Stand-in for NC.Fx.Utilities.Message: the message provider the screens and services ask for a
' message by id, the message it hands back (Text, Show) and the store those messages come from.
'
' The store is the file "Message.xml" in the application's folder
' (AppDomain.CurrentDomain.BaseDirectory), read once on first use:
'
'   <Messages>
'     <Message Id="E0104" Kind="E" Buttons="OK">text with {0} placeholders</Message>
'     ...
'   </Messages>
'
'   Id       the id the code asks for (E0xxx errors, Q0xxx questions, I0xxx information, W0xxx warnings).
'   Kind     I = information, E = error, Q = question, W = warning: the icon of the box.
'   Buttons  OK, OKCancel or YesNo (default: OKCancel for Q, OK for the others).
'   text     the message; {0}, {1}, ... take the arguments the caller passes with the id.
'
' An id missing from the file gives a message whose text is the id itself (with its arguments).
Namespace NC.Fx.Utilities.Message

    ''' <summary>A message ready to show: its text and a box asking the user.</summary>
    Public Interface IMessage
        ReadOnly Property Text As String
        Function Show() As System.Windows.Forms.DialogResult
    End Interface

    ''' <summary>A message taken from the store, with its arguments filled in.</summary>
    Public Class FxMessage
        Implements IMessage

        ''' <summary>
        ''' Test seam: when set, Show() shows no box; it records the message in ShownMessages and
        ''' returns this function's answer. Only tests set it.
        ''' </summary>
        Public Shared Property TestAnswer As System.Func(Of IMessage, System.Windows.Forms.DialogResult)

        ''' <summary>The messages Show() answered through TestAnswer, oldest first.</summary>
        Public Shared ReadOnly Property ShownMessages As New System.Collections.Generic.List(Of IMessage)

        Private ReadOnly _id As String
        Private ReadOnly _kind As String
        Private ReadOnly _buttons As System.Windows.Forms.MessageBoxButtons
        Private ReadOnly _text As String

        Public Sub New(id As String, kind As String, buttons As System.Windows.Forms.MessageBoxButtons, text As String)
            _id = id
            _kind = kind
            _buttons = buttons
            _text = text
        End Sub

        Public ReadOnly Property Id As String
            Get
                Return _id
            End Get
        End Property

        ''' <summary>I, E, Q or W.</summary>
        Public ReadOnly Property Kind As String
            Get
                Return _kind
            End Get
        End Property

        Public ReadOnly Property Buttons As System.Windows.Forms.MessageBoxButtons
            Get
                Return _buttons
            End Get
        End Property

        Public ReadOnly Property Text As String Implements IMessage.Text
            Get
                Return _text
            End Get
        End Property

        Public Function Show() As System.Windows.Forms.DialogResult Implements IMessage.Show
            Dim answer = TestAnswer
            If answer IsNot Nothing Then
                ShownMessages.Add(Me)
                Return answer(Me)
            End If
            Return System.Windows.Forms.MessageBox.Show(_text, Caption(), _buttons, Icon())
        End Function

        Private Function Icon() As System.Windows.Forms.MessageBoxIcon
            Select Case _kind
                Case "E" : Return System.Windows.Forms.MessageBoxIcon.Error
                Case "Q" : Return System.Windows.Forms.MessageBoxIcon.Question
                Case "W" : Return System.Windows.Forms.MessageBoxIcon.Warning
                Case Else : Return System.Windows.Forms.MessageBoxIcon.Information
            End Select
        End Function

        ''' <summary>The application's title (its assembly title, else the executable's name).</summary>
        Private Shared Function Caption() As String
            Dim asm = System.Reflection.Assembly.GetEntryAssembly()
            If asm Is Nothing Then Return System.Windows.Forms.Application.ProductName
            Dim titles = asm.GetCustomAttributes(GetType(System.Reflection.AssemblyTitleAttribute), False)
            If titles.Length > 0 Then
                Dim title = DirectCast(titles(0), System.Reflection.AssemblyTitleAttribute).Title
                If Not String.IsNullOrEmpty(title) Then Return title
            End If
            Return asm.GetName().Name
        End Function

        Public Overrides Function ToString() As String
            Return _id & ": " & _text
        End Function
    End Class

    ''' <summary>Hands out messages by id from the store (Message.xml).</summary>
    Public Class MessageProvider

        Private Class Entry
            Public Kind As String
            Public Buttons As System.Windows.Forms.MessageBoxButtons
            Public Text As String
        End Class

        Private Shared _store As System.Collections.Generic.Dictionary(Of String, Entry)
        Private Shared ReadOnly _lock As New Object

        ''' <summary>The message file's name, looked for in the application's folder.</summary>
        Public Const FileName As String = "Message.xml"

        Public Sub New()
        End Sub

        ''' <summary>The message <paramref name="id"/> with <paramref name="args"/> put in its placeholders.</summary>
        Default Public ReadOnly Property Item(id As String, ParamArray args() As String) As IMessage
            Get
                Return Create(id, args)
            End Get
        End Property

        Public Function GetMessage(id As String, ParamArray args() As String) As IMessage
            Return Create(id, args)
        End Function

        Public Function Messages(id As String, ParamArray args() As String) As IMessage
            Return Create(id, args)
        End Function

        Public Function Instance(id As String, ParamArray args() As String) As IMessage
            Return Create(id, args)
        End Function

        ''' <summary>Forgets the loaded store, so the next message reads the file again.</summary>
        Public Shared Sub Reload()
            SyncLock _lock
                _store = Nothing
            End SyncLock
        End Sub

        Private Shared Function Create(id As String, args() As String) As IMessage
            If args Is Nothing Then args = New String() {}
            Dim e As Entry = Nothing
            If id IsNot Nothing Then Store().TryGetValue(id, e)
            If e Is Nothing Then
                Dim text = id
                If args.Length > 0 Then text &= " " & String.Join(" ", args)
                Dim kind = If(String.IsNullOrEmpty(id), "I", id.Substring(0, 1).ToUpperInvariant())
                Return New FxMessage(id, kind, DefaultButtons(kind), text)
            End If
            Dim values(args.Length - 1) As Object
            System.Array.Copy(args, values, args.Length)
            Dim formatted As String
            Try
                formatted = String.Format(e.Text, values)
            Catch ex As System.FormatException
                ' More placeholders than arguments: the missing ones are left empty.
                Dim padded(19) As Object
                For i = 0 To padded.Length - 1
                    padded(i) = If(i < args.Length, args(i), "")
                Next
                formatted = String.Format(e.Text, padded)
            End Try
            Return New FxMessage(id, e.Kind, e.Buttons, formatted)
        End Function

        Private Shared Function DefaultButtons(kind As String) As System.Windows.Forms.MessageBoxButtons
            If kind = "Q" Then Return System.Windows.Forms.MessageBoxButtons.OKCancel
            Return System.Windows.Forms.MessageBoxButtons.OK
        End Function

        Private Shared Function Store() As System.Collections.Generic.Dictionary(Of String, Entry)
            SyncLock _lock
                If _store IsNot Nothing Then Return _store
                Dim loaded As New System.Collections.Generic.Dictionary(Of String, Entry)(System.StringComparer.OrdinalIgnoreCase)
                Dim path = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, FileName)
                If System.IO.File.Exists(path) Then
                    Dim doc As New System.Xml.XmlDocument()
                    doc.Load(path)
                    For Each node As System.Xml.XmlElement In doc.SelectNodes("/Messages/Message")
                        Dim id = node.GetAttribute("Id")
                        If String.IsNullOrEmpty(id) Then Continue For
                        Dim kind = node.GetAttribute("Kind")
                        If String.IsNullOrEmpty(kind) Then kind = id.Substring(0, 1)
                        kind = kind.ToUpperInvariant()
                        Dim buttons = DefaultButtons(kind)
                        Select Case node.GetAttribute("Buttons").ToUpperInvariant()
                            Case "OK" : buttons = System.Windows.Forms.MessageBoxButtons.OK
                            Case "OKCANCEL" : buttons = System.Windows.Forms.MessageBoxButtons.OKCancel
                            Case "YESNO" : buttons = System.Windows.Forms.MessageBoxButtons.YesNo
                        End Select
                        loaded(id) = New Entry With {.Kind = kind, .Buttons = buttons, .Text = node.InnerText}
                    Next
                End If
                _store = loaded
                Return _store
            End SyncLock
        End Function
    End Class

End Namespace
