' Stand-in for NC.Fx.Windows.Forms.FxForm: the base form of the screens, with the edit mode
' (CrudMode), the dialog result payload (ReturnValue), the bodies (Bodys), the messages
' (MessageProvider) and the form-level mapping between controls and DataTable columns (MappingProvider).
Namespace NC.Fx.Windows.Forms

    Public Class FxForm
        Inherits Form

        ''' <summary>What the screen is doing with its record.</summary>
        Public Enum CrudModeArgs
            Null = 0
            Create
            Update
            ' The screens name the same two modes either way.
            Add = Create
            Modify = Update
            List
            Insert
            Newt
        End Enum

        Private ReadOnly _bodys As FxBodyCollection
        Private ReadOnly _messageProvider As New NC.Fx.Utilities.Message.MessageProvider()
        Private ReadOnly _mappingProvider As FormMappingProvider

        ''' <summary>Raised when Bodys moves to a body; newIndex is its index in Bodys.</summary>
        Public Event BodyMoved(sender As Object, newIndex As Integer)

        Public Sub New()
            MyBase.New()
            _bodys = New FxBodyCollection(Me)
            _mappingProvider = New FormMappingProvider(Me)
        End Sub

        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Property CrudMode As CrudModeArgs = CrudModeArgs.Null

        ''' <summary>What a dialog hands back to the screen that opened it.</summary>
        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Property ReturnValue As Object

        ''' <summary>The form's bodies, in the order the designer added them.</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Bodys As FxBodyCollection
            Get
                Return _bodys
            End Get
        End Property

        ''' <summary>Messages by id: MessageProvider("E0104"), MessageProvider("E9047", {"..."}), .Item/.GetMessage(...).</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property MessageProvider As NC.Fx.Utilities.Message.MessageProvider
            Get
                Return _messageProvider
            End Get
        End Property

        ''' <summary>Mapping rules by name: MappingProvider("Form").Import(dt) / .ExportDataTable.</summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property MappingProvider As FormMappingProvider
            Get
                Return _mappingProvider
            End Get
        End Property

        Friend Sub RaiseBodyMoved(index As Integer)
            OnBodyMoved(index)
        End Sub

        Protected Overridable Sub OnBodyMoved(newIndex As Integer)
            RaiseEvent BodyMoved(Me, newIndex)
        End Sub

        ''' <summary>After the Load handlers, the first body becomes current (focus on its DefaultFocus).</summary>
        Protected Overrides Sub OnLoad(e As System.EventArgs)
            MyBase.OnLoad(e)
            If _bodys.Count > 0 AndAlso _bodys.CurrentIndex < 0 Then _bodys.MoveFirst()
        End Sub
    End Class

    ''' <summary>
    ''' A form's mapping rules. A rule names, for each DataTable column, the control that shows it.
    ''' The rules come from the file "Mapping.xml" in the application's folder:
    '''   &lt;Mappings&gt;
    '''     &lt;Mapping Form="SBE001" Name="Taikaimei"&gt;
    '''       &lt;Item Control="txt01" Column="大会名"/&gt; ...
    '''     &lt;/Mapping&gt;
    '''   &lt;/Mappings&gt;
    ''' (Form: the form class's name; Control: the control's Name, found anywhere on the form),
    ''' and from the Fx controls whose MappingName is set (column = MappingName, in every rule).
    ''' </summary>
    Public Class FormMappingProvider

        Public Const FileName As String = "Mapping.xml"

        Private ReadOnly _form As Form
        Private ReadOnly _rules As New System.Collections.Generic.Dictionary(Of String, FormMappingRule)(System.StringComparer.OrdinalIgnoreCase)

        Friend Sub New(form As Form)
            _form = form
        End Sub

        ''' <summary>The rule <paramref name="name"/>.</summary>
        Default Public ReadOnly Property Item(name As String) As FormMappingRule
            Get
                Dim rule As FormMappingRule = Nothing
                If Not _rules.TryGetValue(name, rule) Then
                    rule = New FormMappingRule(_form, name)
                    _rules(name) = rule
                End If
                Return rule
            End Get
        End Property

        ''' <summary>The rule <paramref name="name"/> (same as Item).</summary>
        Public ReadOnly Property MappingRules(name As String) As FormMappingRule
            Get
                Return Item(name)
            End Get
        End Property
    End Class

    ''' <summary>One mapping rule of a form: columns and the controls that show them.</summary>
    Public Class FormMappingRule

        Private ReadOnly _form As Form
        Private ReadOnly _name As String

        Friend Sub New(form As Form, name As String)
            _form = form
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>The rule's items: column name and the control showing it, in rule order.</summary>
        Public Function Items() As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, Control))
            Dim list As New System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, Control))
            Dim seen As New System.Collections.Generic.HashSet(Of String)
            For Each pair In MappingFile.ItemsOf(_form.GetType(), _name)
                Dim found = _form.Controls.Find(pair.Value, True)
                If found.Length > 0 AndAlso seen.Add(pair.Key) Then
                    list.Add(New System.Collections.Generic.KeyValuePair(Of String, Control)(pair.Key, found(0)))
                End If
            Next
            AddNamed(_form, list, seen)
            Return list
        End Function

        Private Shared Sub AddNamed(parent As Control, list As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, Control)), seen As System.Collections.Generic.HashSet(Of String))
            For Each c As Control In parent.Controls
                Dim column = FxValue.MappingNameOf(c)
                If Not String.IsNullOrEmpty(column) AndAlso seen.Add(column) Then
                    list.Add(New System.Collections.Generic.KeyValuePair(Of String, Control)(column, c))
                End If
                AddNamed(c, list, seen)
            Next
        End Sub

        ''' <summary>Puts row 0 of <paramref name="dt"/> into the controls of the columns it has.</summary>
        Public Sub Import(dt As System.Data.DataTable)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return
            Dim row = dt.Rows(0)
            For Each pair In Items()
                If Not dt.Columns.Contains(pair.Key) Then Continue For
                Dim v = row(pair.Key)
                FxValue.SetValue(pair.Value, If(v Is System.DBNull.Value OrElse v Is Nothing, "", v.ToString()))
            Next
        End Sub

        ''' <summary>A one-row table: a String column per item, holding its control's value.</summary>
        Public ReadOnly Property ExportDataTable As System.Data.DataTable
            Get
                Dim dt As New System.Data.DataTable(_name)
                Dim items = Me.Items()
                For Each pair In items
                    dt.Columns.Add(pair.Key, GetType(String))
                Next
                Dim row = dt.NewRow()
                For Each pair In items
                    row(pair.Key) = FxValue.GetValue(pair.Value)
                Next
                dt.Rows.Add(row)
                Return dt
            End Get
        End Property
    End Class

    ''' <summary>Reads Mapping.xml once (see FormMappingProvider).</summary>
    Friend NotInheritable Class MappingFile
        Private Shared _rules As System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)))
        Private Shared ReadOnly _lock As New Object

        ''' <summary>(column, control name) pairs of rule <paramref name="name"/> of <paramref name="formType"/>.</summary>
        Friend Shared Function ItemsOf(formType As System.Type, name As String) As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String))
            Dim rules = Load()
            Dim t = formType
            While t IsNot Nothing
                Dim list As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)) = Nothing
                If rules.TryGetValue(t.Name & "|" & name, list) Then Return list
                t = t.BaseType
            End While
            Return New System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String))
        End Function

        Private Shared Function Load() As System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)))
            SyncLock _lock
                If _rules IsNot Nothing Then Return _rules
                Dim rules As New System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)))(System.StringComparer.OrdinalIgnoreCase)
                Dim path = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, FormMappingProvider.FileName)
                If System.IO.File.Exists(path) Then
                    Dim doc As New System.Xml.XmlDocument()
                    doc.Load(path)
                    For Each m As System.Xml.XmlElement In doc.SelectNodes("/Mappings/Mapping")
                        Dim key = m.GetAttribute("Form") & "|" & m.GetAttribute("Name")
                        Dim list As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)) = Nothing
                        If Not rules.TryGetValue(key, list) Then
                            list = New System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String))
                            rules(key) = list
                        End If
                        For Each it As System.Xml.XmlElement In m.SelectNodes("Item")
                            list.Add(New System.Collections.Generic.KeyValuePair(Of String, String)(it.GetAttribute("Column"), it.GetAttribute("Control")))
                        Next
                    Next
                End If
                _rules = rules
                Return _rules
            End SyncLock
        End Function
    End Class

    ''' <summary>Value of any control as the mapping reads and writes it.</summary>
    Friend NotInheritable Class FxValue
        Friend Shared Function GetValue(c As Control) As String
            If TypeOf c Is FxDateBox Then Return DirectCast(c, FxDateBox).Value
            If TypeOf c Is FxNumericBox Then Return DirectCast(c, FxNumericBox).Value
            If TypeOf c Is FxTextBox Then Return DirectCast(c, FxTextBox).Value
            If TypeOf c Is FxComboBox Then Return DirectCast(c, FxComboBox).Value
            If TypeOf c Is FxCheckBox Then Return DirectCast(c, FxCheckBox).Value
            If TypeOf c Is FxRadioButton Then Return DirectCast(c, FxRadioButton).Value
            If TypeOf c Is FxGroupBox Then Return DirectCast(c, FxGroupBox).Value
            If TypeOf c Is FxLabel Then Return DirectCast(c, FxLabel).Value
            Return c.Text
        End Function

        Friend Shared Sub SetValue(c As Control, value As String)
            If TypeOf c Is FxDateBox Then
                DirectCast(c, FxDateBox).Value = value
            ElseIf TypeOf c Is FxNumericBox Then
                DirectCast(c, FxNumericBox).Value = value
            ElseIf TypeOf c Is FxTextBox Then
                DirectCast(c, FxTextBox).Value = value
            ElseIf TypeOf c Is FxComboBox Then
                DirectCast(c, FxComboBox).Value = value
            ElseIf TypeOf c Is FxCheckBox Then
                DirectCast(c, FxCheckBox).Value = value
            ElseIf TypeOf c Is FxRadioButton Then
                DirectCast(c, FxRadioButton).Value = value
            ElseIf TypeOf c Is FxGroupBox Then
                DirectCast(c, FxGroupBox).Value = value
            ElseIf TypeOf c Is FxLabel Then
                DirectCast(c, FxLabel).Value = value
            Else
                c.Text = value
            End If
        End Sub

        Friend Shared Function MappingNameOf(c As Control) As String
            If TypeOf c Is FxTextBox Then Return DirectCast(c, FxTextBox).MappingName
            If TypeOf c Is FxComboBox Then Return DirectCast(c, FxComboBox).MappingName
            If TypeOf c Is FxCheckBox Then Return DirectCast(c, FxCheckBox).MappingName
            If TypeOf c Is FxGroupBox Then Return DirectCast(c, FxGroupBox).MappingName
            If TypeOf c Is FxLabel Then Return DirectCast(c, FxLabel).MappingName
            Return Nothing
        End Function
    End Class

End Namespace
