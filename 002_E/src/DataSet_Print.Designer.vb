'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Print"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Private tabletblレセプト施術日 As tblレセプト施術日DataTable
    
    Private tabletblレセプト人体図 As tblレセプト人体図DataTable
    
    Private tabletbl施術往療明細 As tbl施術往療明細DataTable
    
    Private tabletblデータ入力用シート As tblデータ入力用シートDataTable
    
    Private tabletblデータ入力用シート往療 As tblデータ入力用シート往療DataTable
    
    Private tabletbl往療内訳表 As tbl往療内訳表DataTable
       
    Private tabletbl領収書 As tbl領収書DataTable
    
    Private tabletbl施術報告書 As tbl施術報告書DataTable
    
    Private tabletbl再同意依頼書 As tbl再同意依頼書DataTable
    
    Private tabletbl状態記入書 As tbl状態記入書DataTable
    
    Private tabletbl領収書明細書 As tbl領収書明細書DataTable
    
    Private tabletbl領収書施術日 As tbl領収書施術日DataTable
    
    Private tabletblレセプト往療 As tblレセプト往療DataTable
    
    Private tabletbl施術明細 As tbl施術明細DataTable
    
    Private tabletblレセプト患者 As tblレセプト患者DataTable
    
    Private tabletblレセプト傷病 As tblレセプト傷病DataTable
    
    Private tabletblレセプト施術内容 As tblレセプト施術内容DataTable
    
    Private tabletblレセプト施術 As tblレセプト施術DataTable
    
    Private tabletblレセプト旧往療 As tblレセプト旧往療DataTable
    
    Private tabletbl領収書旧明細書 As tbl領収書旧明細書DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblレセプト施術日")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術日DataTable(ds.Tables("tblレセプト施術日")))
            End If
            If (Not (ds.Tables("tblレセプト人体図")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト人体図DataTable(ds.Tables("tblレセプト人体図")))
            End If
            If (Not (ds.Tables("tbl施術往療明細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術往療明細DataTable(ds.Tables("tbl施術往療明細")))
            End If
            If (Not (ds.Tables("tblデータ入力用シート")) Is Nothing) Then
                MyBase.Tables.Add(New tblデータ入力用シートDataTable(ds.Tables("tblデータ入力用シート")))
            End If
            If (Not (ds.Tables("tblデータ入力用シート往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblデータ入力用シート往療DataTable(ds.Tables("tblデータ入力用シート往療")))
            End If
            If (Not (ds.Tables("tbl往療内訳表")) Is Nothing) Then
                MyBase.Tables.Add(New tbl往療内訳表DataTable(ds.Tables("tbl往療内訳表")))
            End If
            If (Not (ds.Tables("tbl領収書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書DataTable(ds.Tables("tbl領収書")))
            End If
            If (Not (ds.Tables("tbl施術報告書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術報告書DataTable(ds.Tables("tbl施術報告書")))
            End If
            If (Not (ds.Tables("tbl再同意依頼書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl再同意依頼書DataTable(ds.Tables("tbl再同意依頼書")))
            End If
            If (Not (ds.Tables("tbl状態記入書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl状態記入書DataTable(ds.Tables("tbl状態記入書")))
            End If
            If (Not (ds.Tables("tbl領収書明細書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書明細書DataTable(ds.Tables("tbl領収書明細書")))
            End If
            If (Not (ds.Tables("tbl領収書施術日")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書施術日DataTable(ds.Tables("tbl領収書施術日")))
            End If
            If (Not (ds.Tables("tblレセプト往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト往療DataTable(ds.Tables("tblレセプト往療")))
            End If
            If (Not (ds.Tables("tbl施術明細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術明細DataTable(ds.Tables("tbl施術明細")))
            End If
            If (Not (ds.Tables("tblレセプト患者")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト患者DataTable(ds.Tables("tblレセプト患者")))
            End If
            If (Not (ds.Tables("tblレセプト傷病")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト傷病DataTable(ds.Tables("tblレセプト傷病")))
            End If
            If (Not (ds.Tables("tblレセプト施術内容")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術内容DataTable(ds.Tables("tblレセプト施術内容")))
            End If
            If (Not (ds.Tables("tblレセプト施術")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術DataTable(ds.Tables("tblレセプト施術")))
            End If
            If (Not (ds.Tables("tblレセプト旧往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト旧往療DataTable(ds.Tables("tblレセプト旧往療")))
            End If
            If (Not (ds.Tables("tbl領収書旧明細書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書旧明細書DataTable(ds.Tables("tbl領収書旧明細書")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト施術日() As tblレセプト施術日DataTable
        Get
            Return Me.tabletblレセプト施術日
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト人体図() As tblレセプト人体図DataTable
        Get
            Return Me.tabletblレセプト人体図
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl施術往療明細() As tbl施術往療明細DataTable
        Get
            Return Me.tabletbl施術往療明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblデータ入力用シート() As tblデータ入力用シートDataTable
        Get
            Return Me.tabletblデータ入力用シート
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblデータ入力用シート往療() As tblデータ入力用シート往療DataTable
        Get
            Return Me.tabletblデータ入力用シート往療
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl往療内訳表() As tbl往療内訳表DataTable
        Get
            Return Me.tabletbl往療内訳表
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl領収書() As tbl領収書DataTable
        Get
            Return Me.tabletbl領収書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl施術報告書() As tbl施術報告書DataTable
        Get
            Return Me.tabletbl施術報告書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl再同意依頼書() As tbl再同意依頼書DataTable
        Get
            Return Me.tabletbl再同意依頼書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl状態記入書() As tbl状態記入書DataTable
        Get
            Return Me.tabletbl状態記入書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl領収書明細書() As tbl領収書明細書DataTable
        Get
            Return Me.tabletbl領収書明細書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl領収書施術日() As tbl領収書施術日DataTable
        Get
            Return Me.tabletbl領収書施術日
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト往療() As tblレセプト往療DataTable
        Get
            Return Me.tabletblレセプト往療
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl施術明細() As tbl施術明細DataTable
        Get
            Return Me.tabletbl施術明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト患者() As tblレセプト患者DataTable
        Get
            Return Me.tabletblレセプト患者
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト傷病() As tblレセプト傷病DataTable
        Get
            Return Me.tabletblレセプト傷病
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト施術内容() As tblレセプト施術内容DataTable
        Get
            Return Me.tabletblレセプト施術内容
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト施術() As tblレセプト施術DataTable
        Get
            Return Me.tabletblレセプト施術
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblレセプト旧往療() As tblレセプト旧往療DataTable
        Get
            Return Me.tabletblレセプト旧往療
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl領収書旧明細書() As tbl領収書旧明細書DataTable
        Get
            Return Me.tabletbl領収書旧明細書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet_Print = CType(MyBase.Clone,DataSet_Print)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblレセプト施術日")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術日DataTable(ds.Tables("tblレセプト施術日")))
            End If
            If (Not (ds.Tables("tblレセプト人体図")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト人体図DataTable(ds.Tables("tblレセプト人体図")))
            End If
            If (Not (ds.Tables("tbl施術往療明細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術往療明細DataTable(ds.Tables("tbl施術往療明細")))
            End If
            If (Not (ds.Tables("tblデータ入力用シート")) Is Nothing) Then
                MyBase.Tables.Add(New tblデータ入力用シートDataTable(ds.Tables("tblデータ入力用シート")))
            End If
            If (Not (ds.Tables("tblデータ入力用シート往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblデータ入力用シート往療DataTable(ds.Tables("tblデータ入力用シート往療")))
            End If
            If (Not (ds.Tables("tbl往療内訳表")) Is Nothing) Then
                MyBase.Tables.Add(New tbl往療内訳表DataTable(ds.Tables("tbl往療内訳表")))
            End If
            If (Not (ds.Tables("tbl領収書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書DataTable(ds.Tables("tbl領収書")))
            End If
            If (Not (ds.Tables("tbl施術報告書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術報告書DataTable(ds.Tables("tbl施術報告書")))
            End If
            If (Not (ds.Tables("tbl再同意依頼書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl再同意依頼書DataTable(ds.Tables("tbl再同意依頼書")))
            End If
            If (Not (ds.Tables("tbl状態記入書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl状態記入書DataTable(ds.Tables("tbl状態記入書")))
            End If
            If (Not (ds.Tables("tbl領収書明細書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書明細書DataTable(ds.Tables("tbl領収書明細書")))
            End If
            If (Not (ds.Tables("tbl領収書施術日")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書施術日DataTable(ds.Tables("tbl領収書施術日")))
            End If
            If (Not (ds.Tables("tblレセプト往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト往療DataTable(ds.Tables("tblレセプト往療")))
            End If
            If (Not (ds.Tables("tbl施術明細")) Is Nothing) Then
                MyBase.Tables.Add(New tbl施術明細DataTable(ds.Tables("tbl施術明細")))
            End If
            If (Not (ds.Tables("tblレセプト患者")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト患者DataTable(ds.Tables("tblレセプト患者")))
            End If
            If (Not (ds.Tables("tblレセプト傷病")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト傷病DataTable(ds.Tables("tblレセプト傷病")))
            End If
            If (Not (ds.Tables("tblレセプト施術内容")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術内容DataTable(ds.Tables("tblレセプト施術内容")))
            End If
            If (Not (ds.Tables("tblレセプト施術")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト施術DataTable(ds.Tables("tblレセプト施術")))
            End If
            If (Not (ds.Tables("tblレセプト旧往療")) Is Nothing) Then
                MyBase.Tables.Add(New tblレセプト旧往療DataTable(ds.Tables("tblレセプト旧往療")))
            End If
            If (Not (ds.Tables("tbl領収書旧明細書")) Is Nothing) Then
                MyBase.Tables.Add(New tbl領収書旧明細書DataTable(ds.Tables("tbl領収書旧明細書")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
