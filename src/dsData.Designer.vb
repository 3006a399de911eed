Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Zyklen As tbl_ZyklenDataTable
    
    Private tabletbl_Tage As tbl_TageDataTable
    
    Private tabletbl_Trainingseinheit As tbl_TrainingseinheitDataTable
    
    Private tabletbl_Supplemente As tbl_SupplementeDataTable
    
    Private tabletbl_Ernährung As tbl_ErnährungDataTable
    
    Private tableKraft As KraftDataTable
    
    Private tableAusdauer As AusdauerDataTable
    
    Private tableSonstige As SonstigeDataTable
    
    Private tabletbl_Supplemente_ist As tbl_Supplemente_istDataTable
    
    Private relationtbl_Tage_tbl_Zyklus As Global.System.Data.DataRelation
    
    Private relationFK_tbl_Tage_tbl_Einheit As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tbl_Zyklen")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ZyklenDataTable(ds.Tables("tbl_Zyklen")))
            End If
            If (Not (ds.Tables("tbl_Tage")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TageDataTable(ds.Tables("tbl_Tage")))
            End If
            If (Not (ds.Tables("tbl_Trainingseinheit")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TrainingseinheitDataTable(ds.Tables("tbl_Trainingseinheit")))
            End If
            If (Not (ds.Tables("tbl_Supplemente")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_SupplementeDataTable(ds.Tables("tbl_Supplemente")))
            End If
            If (Not (ds.Tables("tbl_Ernährung")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ErnährungDataTable(ds.Tables("tbl_Ernährung")))
            End If
            If (Not (ds.Tables("Kraft")) Is Nothing) Then
                MyBase.Tables.Add(New KraftDataTable(ds.Tables("Kraft")))
            End If
            If (Not (ds.Tables("Ausdauer")) Is Nothing) Then
                MyBase.Tables.Add(New AusdauerDataTable(ds.Tables("Ausdauer")))
            End If
            If (Not (ds.Tables("Sonstige")) Is Nothing) Then
                MyBase.Tables.Add(New SonstigeDataTable(ds.Tables("Sonstige")))
            End If
            If (Not (ds.Tables("tbl_Supplemente_ist")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Supplemente_istDataTable(ds.Tables("tbl_Supplemente_ist")))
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
    Public ReadOnly Property tbl_Zyklen() As tbl_ZyklenDataTable
        Get
            Return Me.tabletbl_Zyklen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Tage() As tbl_TageDataTable
        Get
            Return Me.tabletbl_Tage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Trainingseinheit() As tbl_TrainingseinheitDataTable
        Get
            Return Me.tabletbl_Trainingseinheit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Supplemente() As tbl_SupplementeDataTable
        Get
            Return Me.tabletbl_Supplemente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Ernährung() As tbl_ErnährungDataTable
        Get
            Return Me.tabletbl_Ernährung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kraft() As KraftDataTable
        Get
            Return Me.tableKraft
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ausdauer() As AusdauerDataTable
        Get
            Return Me.tableAusdauer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sonstige() As SonstigeDataTable
        Get
            Return Me.tableSonstige
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Supplemente_ist() As tbl_Supplemente_istDataTable
        Get
            Return Me.tabletbl_Supplemente_ist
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
        Dim cln As dsData = CType(MyBase.Clone,dsData)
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
            If (Not (ds.Tables("tbl_Zyklen")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ZyklenDataTable(ds.Tables("tbl_Zyklen")))
            End If
            If (Not (ds.Tables("tbl_Tage")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TageDataTable(ds.Tables("tbl_Tage")))
            End If
            If (Not (ds.Tables("tbl_Trainingseinheit")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TrainingseinheitDataTable(ds.Tables("tbl_Trainingseinheit")))
            End If
            If (Not (ds.Tables("tbl_Supplemente")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_SupplementeDataTable(ds.Tables("tbl_Supplemente")))
            End If
            If (Not (ds.Tables("tbl_Ernährung")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ErnährungDataTable(ds.Tables("tbl_Ernährung")))
            End If
            If (Not (ds.Tables("Kraft")) Is Nothing) Then
                MyBase.Tables.Add(New KraftDataTable(ds.Tables("Kraft")))
            End If
            If (Not (ds.Tables("Ausdauer")) Is Nothing) Then
                MyBase.Tables.Add(New AusdauerDataTable(ds.Tables("Ausdauer")))
            End If
            If (Not (ds.Tables("Sonstige")) Is Nothing) Then
                MyBase.Tables.Add(New SonstigeDataTable(ds.Tables("Sonstige")))
            End If
            If (Not (ds.Tables("tbl_Supplemente_ist")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Supplemente_istDataTable(ds.Tables("tbl_Supplemente_ist")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_Zyklen = CType(MyBase.Tables("tbl_Zyklen"),tbl_ZyklenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Zyklen) Is Nothing) Then
                Me.tabletbl_Zyklen.InitVars
            End If
        End If
        Me.tabletbl_Tage = CType(MyBase.Tables("tbl_Tage"),tbl_TageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Tage) Is Nothing) Then
                Me.tabletbl_Tage.InitVars
            End If
        End If
        Me.tabletbl_Trainingseinheit = CType(MyBase.Tables("tbl_Trainingseinheit"),tbl_TrainingseinheitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Trainingseinheit) Is Nothing) Then
                Me.tabletbl_Trainingseinheit.InitVars
            End If
        End If
        Me.tabletbl_Supplemente = CType(MyBase.Tables("tbl_Supplemente"),tbl_SupplementeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Supplemente) Is Nothing) Then
                Me.tabletbl_Supplemente.InitVars
            End If
        End If
        Me.tabletbl_Ernährung = CType(MyBase.Tables("tbl_Ernährung"),tbl_ErnährungDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Ernährung) Is Nothing) Then
                Me.tabletbl_Ernährung.InitVars
            End If
        End If
        Me.tableKraft = CType(MyBase.Tables("Kraft"),KraftDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKraft) Is Nothing) Then
                Me.tableKraft.InitVars
            End If
        End If
        Me.tableAusdauer = CType(MyBase.Tables("Ausdauer"),AusdauerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAusdauer) Is Nothing) Then
                Me.tableAusdauer.InitVars
            End If
        End If
        Me.tableSonstige = CType(MyBase.Tables("Sonstige"),SonstigeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSonstige) Is Nothing) Then
                Me.tableSonstige.InitVars
            End If
        End If
        Me.tabletbl_Supplemente_ist = CType(MyBase.Tables("tbl_Supplemente_ist"),tbl_Supplemente_istDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Supplemente_ist) Is Nothing) Then
                Me.tabletbl_Supplemente_ist.InitVars
            End If
        End If
        Me.relationtbl_Tage_tbl_Zyklus = Me.Relations("tbl_Tage_tbl_Zyklus")
        Me.relationFK_tbl_Tage_tbl_Einheit = Me.Relations("FK_tbl_Tage_tbl_Einheit")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Zyklen = New tbl_ZyklenDataTable()
        MyBase.Tables.Add(Me.tabletbl_Zyklen)
        Me.tabletbl_Tage = New tbl_TageDataTable()
        MyBase.Tables.Add(Me.tabletbl_Tage)
        Me.tabletbl_Trainingseinheit = New tbl_TrainingseinheitDataTable()
        MyBase.Tables.Add(Me.tabletbl_Trainingseinheit)
        Me.tabletbl_Supplemente = New tbl_SupplementeDataTable()
        MyBase.Tables.Add(Me.tabletbl_Supplemente)
        Me.tabletbl_Ernährung = New tbl_ErnährungDataTable()
        MyBase.Tables.Add(Me.tabletbl_Ernährung)
        Me.tableKraft = New KraftDataTable()
        MyBase.Tables.Add(Me.tableKraft)
        Me.tableAusdauer = New AusdauerDataTable()
        MyBase.Tables.Add(Me.tableAusdauer)
        Me.tableSonstige = New SonstigeDataTable()
        MyBase.Tables.Add(Me.tableSonstige)
        Me.tabletbl_Supplemente_ist = New tbl_Supplemente_istDataTable()
        MyBase.Tables.Add(Me.tabletbl_Supplemente_ist)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("tbl_Tage_tbl_Zyklus", New Global.System.Data.DataColumn() {Me.tabletbl_Zyklen.Zyklus_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Zyklus_IDColumn})
        Me.tabletbl_Tage.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_Tage_tbl_Einheit", New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Tag_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Tag_IDColumn})
        Me.tabletbl_Trainingseinheit.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tbl_Tage_tbl_Supplemente", New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Tag_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Supplemente.Tag_IDColumn})
        Me.tabletbl_Supplemente.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("tbl_Tage_tbl_Ernährung", New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Tag_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Ernährung.Tag_IDColumn})
        Me.tabletbl_Ernährung.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_Trainingseinheit_Kraft", New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn}, New Global.System.Data.DataColumn() {Me.tableKraft.TE_IDColumn})
        Me.tableKraft.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_Trainingseinheit_Ausdauer", New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn}, New Global.System.Data.DataColumn() {Me.tableAusdauer.TE_IDColumn})
        Me.tableAusdauer.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_Trainingseinheit_Sonstige", New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSonstige.TE_IDColumn})
        Me.tableSonstige.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_Tage_tbl_Supplemente_ist", New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Tag_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Supplemente_ist.Tag_IDColumn})
        Me.tabletbl_Supplemente_ist.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationtbl_Tage_tbl_Zyklus = New Global.System.Data.DataRelation("tbl_Tage_tbl_Zyklus", New Global.System.Data.DataColumn() {Me.tabletbl_Zyklen.Zyklus_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Zyklus_IDColumn}, false)
        Me.Relations.Add(Me.relationtbl_Tage_tbl_Zyklus)
        Me.relationFK_tbl_Tage_tbl_Einheit = New Global.System.Data.DataRelation("FK_tbl_Tage_tbl_Einheit", New Global.System.Data.DataColumn() {Me.tabletbl_Tage.Tag_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Tag_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_tbl_Tage_tbl_Einheit)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Zyklen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Tage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Trainingseinheit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Supplemente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Ernährung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKraft() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAusdauer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSonstige() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Supplemente_ist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsData = New dsData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_ZyklenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnZyklus_ID As Global.System.Data.DataColumn
        
        Private columnZyklusname As Global.System.Data.DataColumn
        
        Private columnGewicht As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Zyklen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event tbl_ZyklenRowChanging As tbl_ZyklenRowChangeEventHandler
        
        Public Event tbl_ZyklenRowChanged As tbl_ZyklenRowChangeEventHandler
        
        Public Event tbl_ZyklenRowDeleting As tbl_ZyklenRowChangeEventHandler
        
        Public Event tbl_ZyklenRowDeleted As tbl_ZyklenRowChangeEventHandler
        
    End Class
    
End Class
