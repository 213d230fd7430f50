Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TaxDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TaxDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSOCCOUNT As SOCCOUNTDataTable
    
    Private tableTblBalance As TblBalanceDataTable
    
    Private tableTblData As TblDataDataTable
    
    Private tableTblDocument As TblDocumentDataTable
    
    Private tableTblExercice As TblExerciceDataTable
    
    Private tableTblLogo As TblLogoDataTable
    
    Private tableTblParamApp As TblParamAppDataTable
    
    Private tableTblRubCpt As TblRubCptDataTable
    
    Private tableTblRubrique As TblRubriqueDataTable
    
    Private tableTblSociete As TblSocieteDataTable
    
    Private tableTblUser As TblUserDataTable
    
    Private tableV_Data As V_DataDataTable
    
    Private tableV_Rubrique As V_RubriqueDataTable
    
    Private relationTblDocumentTblData As Global.System.Data.DataRelation
    
    Private relationTblExerciceTblData As Global.System.Data.DataRelation
    
    Private relationTblRubriqueTblData As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblData As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblExercice As Global.System.Data.DataRelation
    
    Private relationTblDocumentTblRubrique As Global.System.Data.DataRelation
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SOCCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New SOCCOUNTDataTable(ds.Tables("SOCCOUNT")))
            End If
            If (Not (ds.Tables("TblBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TblBalanceDataTable(ds.Tables("TblBalance")))
            End If
            If (Not (ds.Tables("TblData")) Is Nothing) Then
                MyBase.Tables.Add(New TblDataDataTable(ds.Tables("TblData")))
            End If
            If (Not (ds.Tables("TblDocument")) Is Nothing) Then
                MyBase.Tables.Add(New TblDocumentDataTable(ds.Tables("TblDocument")))
            End If
            If (Not (ds.Tables("TblExercice")) Is Nothing) Then
                MyBase.Tables.Add(New TblExerciceDataTable(ds.Tables("TblExercice")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblParamApp")) Is Nothing) Then
                MyBase.Tables.Add(New TblParamAppDataTable(ds.Tables("TblParamApp")))
            End If
            If (Not (ds.Tables("TblRubCpt")) Is Nothing) Then
                MyBase.Tables.Add(New TblRubCptDataTable(ds.Tables("TblRubCpt")))
            End If
            If (Not (ds.Tables("TblRubrique")) Is Nothing) Then
                MyBase.Tables.Add(New TblRubriqueDataTable(ds.Tables("TblRubrique")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Data")) Is Nothing) Then
                MyBase.Tables.Add(New V_DataDataTable(ds.Tables("V_Data")))
            End If
            If (Not (ds.Tables("V_Rubrique")) Is Nothing) Then
                MyBase.Tables.Add(New V_RubriqueDataTable(ds.Tables("V_Rubrique")))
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
    Public ReadOnly Property SOCCOUNT() As SOCCOUNTDataTable
        Get
            Return Me.tableSOCCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBalance() As TblBalanceDataTable
        Get
            Return Me.tableTblBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblData() As TblDataDataTable
        Get
            Return Me.tableTblData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblDocument() As TblDocumentDataTable
        Get
            Return Me.tableTblDocument
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblExercice() As TblExerciceDataTable
        Get
            Return Me.tableTblExercice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblLogo() As TblLogoDataTable
        Get
            Return Me.tableTblLogo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblParamApp() As TblParamAppDataTable
        Get
            Return Me.tableTblParamApp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblRubCpt() As TblRubCptDataTable
        Get
            Return Me.tableTblRubCpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblRubrique() As TblRubriqueDataTable
        Get
            Return Me.tableTblRubrique
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSociete() As TblSocieteDataTable
        Get
            Return Me.tableTblSociete
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblUser() As TblUserDataTable
        Get
            Return Me.tableTblUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Data() As V_DataDataTable
        Get
            Return Me.tableV_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Rubrique() As V_RubriqueDataTable
        Get
            Return Me.tableV_Rubrique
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
        Dim cln As TaxDataSet = CType(MyBase.Clone,TaxDataSet)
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
            If (Not (ds.Tables("SOCCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New SOCCOUNTDataTable(ds.Tables("SOCCOUNT")))
            End If
            If (Not (ds.Tables("TblBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TblBalanceDataTable(ds.Tables("TblBalance")))
            End If
            If (Not (ds.Tables("TblData")) Is Nothing) Then
                MyBase.Tables.Add(New TblDataDataTable(ds.Tables("TblData")))
            End If
            If (Not (ds.Tables("TblDocument")) Is Nothing) Then
                MyBase.Tables.Add(New TblDocumentDataTable(ds.Tables("TblDocument")))
            End If
            If (Not (ds.Tables("TblExercice")) Is Nothing) Then
                MyBase.Tables.Add(New TblExerciceDataTable(ds.Tables("TblExercice")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblParamApp")) Is Nothing) Then
                MyBase.Tables.Add(New TblParamAppDataTable(ds.Tables("TblParamApp")))
            End If
            If (Not (ds.Tables("TblRubCpt")) Is Nothing) Then
                MyBase.Tables.Add(New TblRubCptDataTable(ds.Tables("TblRubCpt")))
            End If
            If (Not (ds.Tables("TblRubrique")) Is Nothing) Then
                MyBase.Tables.Add(New TblRubriqueDataTable(ds.Tables("TblRubrique")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Data")) Is Nothing) Then
                MyBase.Tables.Add(New V_DataDataTable(ds.Tables("V_Data")))
            End If
            If (Not (ds.Tables("V_Rubrique")) Is Nothing) Then
                MyBase.Tables.Add(New V_RubriqueDataTable(ds.Tables("V_Rubrique")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSOCCOUNT = CType(MyBase.Tables("SOCCOUNT"),SOCCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOCCOUNT) Is Nothing) Then
                Me.tableSOCCOUNT.InitVars
            End If
        End If
        Me.tableTblBalance = CType(MyBase.Tables("TblBalance"),TblBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBalance) Is Nothing) Then
                Me.tableTblBalance.InitVars
            End If
        End If
        Me.tableTblData = CType(MyBase.Tables("TblData"),TblDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblData) Is Nothing) Then
                Me.tableTblData.InitVars
            End If
        End If
        Me.tableTblDocument = CType(MyBase.Tables("TblDocument"),TblDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblDocument) Is Nothing) Then
                Me.tableTblDocument.InitVars
            End If
        End If
        Me.tableTblExercice = CType(MyBase.Tables("TblExercice"),TblExerciceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblExercice) Is Nothing) Then
                Me.tableTblExercice.InitVars
            End If
        End If
        Me.tableTblLogo = CType(MyBase.Tables("TblLogo"),TblLogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblLogo) Is Nothing) Then
                Me.tableTblLogo.InitVars
            End If
        End If
        Me.tableTblParamApp = CType(MyBase.Tables("TblParamApp"),TblParamAppDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblParamApp) Is Nothing) Then
                Me.tableTblParamApp.InitVars
            End If
        End If
        Me.tableTblRubCpt = CType(MyBase.Tables("TblRubCpt"),TblRubCptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblRubCpt) Is Nothing) Then
                Me.tableTblRubCpt.InitVars
            End If
        End If
        Me.tableTblRubrique = CType(MyBase.Tables("TblRubrique"),TblRubriqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblRubrique) Is Nothing) Then
                Me.tableTblRubrique.InitVars
            End If
        End If
        Me.tableTblSociete = CType(MyBase.Tables("TblSociete"),TblSocieteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSociete) Is Nothing) Then
                Me.tableTblSociete.InitVars
            End If
        End If
        Me.tableTblUser = CType(MyBase.Tables("TblUser"),TblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblUser) Is Nothing) Then
                Me.tableTblUser.InitVars
            End If
        End If
        Me.tableV_Data = CType(MyBase.Tables("V_Data"),V_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Data) Is Nothing) Then
                Me.tableV_Data.InitVars
            End If
        End If
        Me.tableV_Rubrique = CType(MyBase.Tables("V_Rubrique"),V_RubriqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Rubrique) Is Nothing) Then
                Me.tableV_Rubrique.InitVars
            End If
        End If
        Me.relationTblDocumentTblData = Me.Relations("TblDocumentTblData")
        Me.relationTblExerciceTblData = Me.Relations("TblExerciceTblData")
        Me.relationTblRubriqueTblData = Me.Relations("TblRubriqueTblData")
        Me.relationTblSocieteTblData = Me.Relations("TblSocieteTblData")
        Me.relationTblSocieteTblExercice = Me.Relations("TblSocieteTblExercice")
        Me.relationTblDocumentTblRubrique = Me.Relations("TblDocumentTblRubrique")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TaxDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TaxDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSOCCOUNT = New SOCCOUNTDataTable()
        MyBase.Tables.Add(Me.tableSOCCOUNT)
        Me.tableTblBalance = New TblBalanceDataTable()
        MyBase.Tables.Add(Me.tableTblBalance)
        Me.tableTblData = New TblDataDataTable()
        MyBase.Tables.Add(Me.tableTblData)
        Me.tableTblDocument = New TblDocumentDataTable()
        MyBase.Tables.Add(Me.tableTblDocument)
        Me.tableTblExercice = New TblExerciceDataTable()
        MyBase.Tables.Add(Me.tableTblExercice)
        Me.tableTblLogo = New TblLogoDataTable()
        MyBase.Tables.Add(Me.tableTblLogo)
        Me.tableTblParamApp = New TblParamAppDataTable()
        MyBase.Tables.Add(Me.tableTblParamApp)
        Me.tableTblRubCpt = New TblRubCptDataTable()
        MyBase.Tables.Add(Me.tableTblRubCpt)
        Me.tableTblRubrique = New TblRubriqueDataTable()
        MyBase.Tables.Add(Me.tableTblRubrique)
        Me.tableTblSociete = New TblSocieteDataTable()
        MyBase.Tables.Add(Me.tableTblSociete)
        Me.tableTblUser = New TblUserDataTable()
        MyBase.Tables.Add(Me.tableTblUser)
        Me.tableV_Data = New V_DataDataTable()
        MyBase.Tables.Add(Me.tableV_Data)
        Me.tableV_Rubrique = New V_RubriqueDataTable()
        MyBase.Tables.Add(Me.tableV_Rubrique)
        Me.relationTblDocumentTblData = New Global.System.Data.DataRelation("TblDocumentTblData", New Global.System.Data.DataColumn() {Me.tableTblDocument.Cod_DocColumn}, New Global.System.Data.DataColumn() {Me.tableTblData.Cod_DocColumn}, false)
        Me.Relations.Add(Me.relationTblDocumentTblData)
        Me.relationTblExerciceTblData = New Global.System.Data.DataRelation("TblExerciceTblData", New Global.System.Data.DataColumn() {Me.tableTblExercice.Cod_SocColumn, Me.tableTblExercice.Lib_ExColumn}, New Global.System.Data.DataColumn() {Me.tableTblData.Cod_SocColumn, Me.tableTblData.Lib_ExColumn}, false)
        Me.Relations.Add(Me.relationTblExerciceTblData)
        Me.relationTblRubriqueTblData = New Global.System.Data.DataRelation("TblRubriqueTblData", New Global.System.Data.DataColumn() {Me.tableTblRubrique.Cod_RubColumn}, New Global.System.Data.DataColumn() {Me.tableTblData.Cod_RubColumn}, false)
        Me.Relations.Add(Me.relationTblRubriqueTblData)
        Me.relationTblSocieteTblData = New Global.System.Data.DataRelation("TblSocieteTblData", New Global.System.Data.DataColumn() {Me.tableTblSociete.Cod_SocColumn}, New Global.System.Data.DataColumn() {Me.tableTblData.Cod_SocColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblData)
        Me.relationTblSocieteTblExercice = New Global.System.Data.DataRelation("TblSocieteTblExercice", New Global.System.Data.DataColumn() {Me.tableTblSociete.Cod_SocColumn}, New Global.System.Data.DataColumn() {Me.tableTblExercice.Cod_SocColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblExercice)
        Me.relationTblDocumentTblRubrique = New Global.System.Data.DataRelation("TblDocumentTblRubrique", New Global.System.Data.DataColumn() {Me.tableTblDocument.Cod_DocColumn}, New Global.System.Data.DataColumn() {Me.tableTblRubrique.Cod_DocColumn}, false)
        Me.Relations.Add(Me.relationTblDocumentTblRubrique)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSOCCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblDocument() As Boolean
        Return false
    End Function
    
End Class
