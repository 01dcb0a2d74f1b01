Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsListWork"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Private tabledtSBR004 As dtSBR004DataTable
    
    Private tabledtSBR005 As dtSBR005DataTable
    
    Private tabledtSBR006 As dtSBR006DataTable
    
    Private tabledtSBR009 As dtSBR009DataTable
    
    Private tabledtSBR008 As dtSBR008DataTable
    
    Private tabledtSBR010 As dtSBR010DataTable
    
    Private tabledtSBR007 As dtSBR007DataTable
    
    Private tabledtSBR013 As dtSBR013DataTable
    
    Private tabledtSBR014 As dtSBR014DataTable
    
    Private tabledtSBR011 As dtSBR011DataTable
    
    Private tabledtSBR012 As dtSBR012DataTable
    
    Private tabledtSBR015_05 As dtSBR015_05DataTable
    
    Private tabledtSBR015_04 As dtSBR015_04DataTable
    
    Private tabledtSBR015_03 As dtSBR015_03DataTable
    
    Private tabledtSBR015_06 As dtSBR015_06DataTable
    
    Private tabledtSBR016 As dtSBR016DataTable
    
    Private tabledtSBR016_01 As dtSBR016_01DataTable
    
    Private tabledtSBR016_02 As dtSBR016_02DataTable
    
    Private tabledtSBR016_03 As dtSBR016_03DataTable
    
    Private tabledtSBR0103 As dtSBR0103DataTable
    
    Private tabledtSBR020_2 As dtSBR020_2DataTable
    
    Private tabledtSBR020_1 As dtSBR020_1DataTable
    
    Private tabledtSBR020 As dtSBR020DataTable
    
    Private tabledtSBR020_3 As dtSBR020_3DataTable
    
    Private tabledtSBR020_4 As dtSBR020_4DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtSBR004")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR004DataTable(ds.Tables("dtSBR004")))
            End If
            If (Not (ds.Tables("dtSBR005")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR005DataTable(ds.Tables("dtSBR005")))
            End If
            If (Not (ds.Tables("dtSBR006")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR006DataTable(ds.Tables("dtSBR006")))
            End If
            If (Not (ds.Tables("dtSBR009")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR009DataTable(ds.Tables("dtSBR009")))
            End If
            If (Not (ds.Tables("dtSBR008")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR008DataTable(ds.Tables("dtSBR008")))
            End If
            If (Not (ds.Tables("dtSBR010")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR010DataTable(ds.Tables("dtSBR010")))
            End If
            If (Not (ds.Tables("dtSBR007")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR007DataTable(ds.Tables("dtSBR007")))
            End If
            If (Not (ds.Tables("dtSBR013")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR013DataTable(ds.Tables("dtSBR013")))
            End If
            If (Not (ds.Tables("dtSBR014")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR014DataTable(ds.Tables("dtSBR014")))
            End If
            If (Not (ds.Tables("dtSBR011")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR011DataTable(ds.Tables("dtSBR011")))
            End If
            If (Not (ds.Tables("dtSBR012")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR012DataTable(ds.Tables("dtSBR012")))
            End If
            If (Not (ds.Tables("dtSBR015_05")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_05DataTable(ds.Tables("dtSBR015_05")))
            End If
            If (Not (ds.Tables("dtSBR015_04")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_04DataTable(ds.Tables("dtSBR015_04")))
            End If
            If (Not (ds.Tables("dtSBR015_03")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_03DataTable(ds.Tables("dtSBR015_03")))
            End If
            If (Not (ds.Tables("dtSBR015_06")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_06DataTable(ds.Tables("dtSBR015_06")))
            End If
            If (Not (ds.Tables("dtSBR016")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016DataTable(ds.Tables("dtSBR016")))
            End If
            If (Not (ds.Tables("dtSBR016_01")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_01DataTable(ds.Tables("dtSBR016_01")))
            End If
            If (Not (ds.Tables("dtSBR016_02")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_02DataTable(ds.Tables("dtSBR016_02")))
            End If
            If (Not (ds.Tables("dtSBR016_03")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_03DataTable(ds.Tables("dtSBR016_03")))
            End If
            If (Not (ds.Tables("dtSBR0103")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR0103DataTable(ds.Tables("dtSBR0103")))
            End If
            If (Not (ds.Tables("dtSBR020_2")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_2DataTable(ds.Tables("dtSBR020_2")))
            End If
            If (Not (ds.Tables("dtSBR020_1")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_1DataTable(ds.Tables("dtSBR020_1")))
            End If
            If (Not (ds.Tables("dtSBR020")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020DataTable(ds.Tables("dtSBR020")))
            End If
            If (Not (ds.Tables("dtSBR020_3")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_3DataTable(ds.Tables("dtSBR020_3")))
            End If
            If (Not (ds.Tables("dtSBR020_4")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_4DataTable(ds.Tables("dtSBR020_4")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR004() As dtSBR004DataTable
        Get
            Return Me.tabledtSBR004
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR005() As dtSBR005DataTable
        Get
            Return Me.tabledtSBR005
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR006() As dtSBR006DataTable
        Get
            Return Me.tabledtSBR006
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR009() As dtSBR009DataTable
        Get
            Return Me.tabledtSBR009
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR008() As dtSBR008DataTable
        Get
            Return Me.tabledtSBR008
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR010() As dtSBR010DataTable
        Get
            Return Me.tabledtSBR010
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR007() As dtSBR007DataTable
        Get
            Return Me.tabledtSBR007
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR013() As dtSBR013DataTable
        Get
            Return Me.tabledtSBR013
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR014() As dtSBR014DataTable
        Get
            Return Me.tabledtSBR014
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR011() As dtSBR011DataTable
        Get
            Return Me.tabledtSBR011
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR012() As dtSBR012DataTable
        Get
            Return Me.tabledtSBR012
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR015_05() As dtSBR015_05DataTable
        Get
            Return Me.tabledtSBR015_05
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR015_04() As dtSBR015_04DataTable
        Get
            Return Me.tabledtSBR015_04
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR015_03() As dtSBR015_03DataTable
        Get
            Return Me.tabledtSBR015_03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR015_06() As dtSBR015_06DataTable
        Get
            Return Me.tabledtSBR015_06
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR016() As dtSBR016DataTable
        Get
            Return Me.tabledtSBR016
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR016_01() As dtSBR016_01DataTable
        Get
            Return Me.tabledtSBR016_01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR016_02() As dtSBR016_02DataTable
        Get
            Return Me.tabledtSBR016_02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR016_03() As dtSBR016_03DataTable
        Get
            Return Me.tabledtSBR016_03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR0103() As dtSBR0103DataTable
        Get
            Return Me.tabledtSBR0103
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR020_2() As dtSBR020_2DataTable
        Get
            Return Me.tabledtSBR020_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR020_1() As dtSBR020_1DataTable
        Get
            Return Me.tabledtSBR020_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR020() As dtSBR020DataTable
        Get
            Return Me.tabledtSBR020
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR020_3() As dtSBR020_3DataTable
        Get
            Return Me.tabledtSBR020_3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSBR020_4() As dtSBR020_4DataTable
        Get
            Return Me.tabledtSBR020_4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsListWork = CType(MyBase.Clone,dsListWork)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtSBR004")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR004DataTable(ds.Tables("dtSBR004")))
            End If
            If (Not (ds.Tables("dtSBR005")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR005DataTable(ds.Tables("dtSBR005")))
            End If
            If (Not (ds.Tables("dtSBR006")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR006DataTable(ds.Tables("dtSBR006")))
            End If
            If (Not (ds.Tables("dtSBR009")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR009DataTable(ds.Tables("dtSBR009")))
            End If
            If (Not (ds.Tables("dtSBR008")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR008DataTable(ds.Tables("dtSBR008")))
            End If
            If (Not (ds.Tables("dtSBR010")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR010DataTable(ds.Tables("dtSBR010")))
            End If
            If (Not (ds.Tables("dtSBR007")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR007DataTable(ds.Tables("dtSBR007")))
            End If
            If (Not (ds.Tables("dtSBR013")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR013DataTable(ds.Tables("dtSBR013")))
            End If
            If (Not (ds.Tables("dtSBR014")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR014DataTable(ds.Tables("dtSBR014")))
            End If
            If (Not (ds.Tables("dtSBR011")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR011DataTable(ds.Tables("dtSBR011")))
            End If
            If (Not (ds.Tables("dtSBR012")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR012DataTable(ds.Tables("dtSBR012")))
            End If
            If (Not (ds.Tables("dtSBR015_05")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_05DataTable(ds.Tables("dtSBR015_05")))
            End If
            If (Not (ds.Tables("dtSBR015_04")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_04DataTable(ds.Tables("dtSBR015_04")))
            End If
            If (Not (ds.Tables("dtSBR015_03")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_03DataTable(ds.Tables("dtSBR015_03")))
            End If
            If (Not (ds.Tables("dtSBR015_06")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR015_06DataTable(ds.Tables("dtSBR015_06")))
            End If
            If (Not (ds.Tables("dtSBR016")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016DataTable(ds.Tables("dtSBR016")))
            End If
            If (Not (ds.Tables("dtSBR016_01")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_01DataTable(ds.Tables("dtSBR016_01")))
            End If
            If (Not (ds.Tables("dtSBR016_02")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_02DataTable(ds.Tables("dtSBR016_02")))
            End If
            If (Not (ds.Tables("dtSBR016_03")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR016_03DataTable(ds.Tables("dtSBR016_03")))
            End If
            If (Not (ds.Tables("dtSBR0103")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR0103DataTable(ds.Tables("dtSBR0103")))
            End If
            If (Not (ds.Tables("dtSBR020_2")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_2DataTable(ds.Tables("dtSBR020_2")))
            End If
            If (Not (ds.Tables("dtSBR020_1")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_1DataTable(ds.Tables("dtSBR020_1")))
            End If
            If (Not (ds.Tables("dtSBR020")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020DataTable(ds.Tables("dtSBR020")))
            End If
            If (Not (ds.Tables("dtSBR020_3")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_3DataTable(ds.Tables("dtSBR020_3")))
            End If
            If (Not (ds.Tables("dtSBR020_4")) Is Nothing) Then
                MyBase.Tables.Add(New dtSBR020_4DataTable(ds.Tables("dtSBR020_4")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
