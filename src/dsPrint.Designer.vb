'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPrint"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Uebersichtsjournal As tbl_UebersichtsjournalDataTable
    
    Private tabletbl_Peridoden As tbl_PeridodenDataTable
    
    Private tabletbl_Wochenplan As tbl_WochenplanDataTable
    
    Private tabletbl_Ernähungsplan As tbl_ErnähungsplanDataTable
    
    Private tabletbl_Trainingseinheit As tbl_TrainingseinheitDataTable
    
    Private tableÜbungen As ÜbungenDataTable
    
    Private tabletbl_Bemerkung As tbl_BemerkungDataTable
    
    Private relationtbl_Trainingseinheit_Sonstige As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_Uebersichtsjournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UebersichtsjournalDataTable(ds.Tables("tbl_Uebersichtsjournal")))
            End If
            If (Not (ds.Tables("tbl_Peridoden")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PeridodenDataTable(ds.Tables("tbl_Peridoden")))
            End If
            If (Not (ds.Tables("tbl_Wochenplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_WochenplanDataTable(ds.Tables("tbl_Wochenplan")))
            End If
            If (Not (ds.Tables("tbl_Ernähungsplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ErnähungsplanDataTable(ds.Tables("tbl_Ernähungsplan")))
            End If
            If (Not (ds.Tables("tbl_Trainingseinheit")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TrainingseinheitDataTable(ds.Tables("tbl_Trainingseinheit")))
            End If
            If (Not (ds.Tables("Übungen")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbungenDataTable(ds.Tables("Übungen")))
            End If
            If (Not (ds.Tables("tbl_Bemerkung")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BemerkungDataTable(ds.Tables("tbl_Bemerkung")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Uebersichtsjournal() As tbl_UebersichtsjournalDataTable
        Get
            Return Me.tabletbl_Uebersichtsjournal
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
      Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Peridoden() As tbl_PeridodenDataTable
        Get
            Return Me.tabletbl_Peridoden
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
      Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Wochenplan() As tbl_WochenplanDataTable
        Get
            Return Me.tabletbl_Wochenplan
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Ernähungsplan() As tbl_ErnähungsplanDataTable
        Get
            Return Me.tabletbl_Ernähungsplan
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Trainingseinheit() As tbl_TrainingseinheitDataTable
        Get
            Return Me.tabletbl_Trainingseinheit
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Übungen() As ÜbungenDataTable
        Get
            Return Me.tableÜbungen
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_Bemerkung() As tbl_BemerkungDataTable
        Get
            Return Me.tabletbl_Bemerkung
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPrint = CType(MyBase.Clone, dsPrint)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_Uebersichtsjournal")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UebersichtsjournalDataTable(ds.Tables("tbl_Uebersichtsjournal")))
            End If
            If (Not (ds.Tables("tbl_Peridoden")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PeridodenDataTable(ds.Tables("tbl_Peridoden")))
            End If
            If (Not (ds.Tables("tbl_Wochenplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_WochenplanDataTable(ds.Tables("tbl_Wochenplan")))
            End If
            If (Not (ds.Tables("tbl_Ernähungsplan")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ErnähungsplanDataTable(ds.Tables("tbl_Ernähungsplan")))
            End If
            If (Not (ds.Tables("tbl_Trainingseinheit")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TrainingseinheitDataTable(ds.Tables("tbl_Trainingseinheit")))
            End If
            If (Not (ds.Tables("Übungen")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbungenDataTable(ds.Tables("Übungen")))
            End If
            If (Not (ds.Tables("tbl_Bemerkung")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BemerkungDataTable(ds.Tables("tbl_Bemerkung")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_Uebersichtsjournal = CType(MyBase.Tables("tbl_Uebersichtsjournal"), tbl_UebersichtsjournalDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Uebersichtsjournal) Is Nothing) Then
                Me.tabletbl_Uebersichtsjournal.InitVars()
            End If
        End If
        Me.tabletbl_Peridoden = CType(MyBase.Tables("tbl_Peridoden"), tbl_PeridodenDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Peridoden) Is Nothing) Then
                Me.tabletbl_Peridoden.InitVars()
            End If
        End If
        Me.tabletbl_Wochenplan = CType(MyBase.Tables("tbl_Wochenplan"), tbl_WochenplanDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Wochenplan) Is Nothing) Then
                Me.tabletbl_Wochenplan.InitVars()
            End If
        End If
        Me.tabletbl_Ernähungsplan = CType(MyBase.Tables("tbl_Ernähungsplan"), tbl_ErnähungsplanDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Ernähungsplan) Is Nothing) Then
                Me.tabletbl_Ernähungsplan.InitVars()
            End If
        End If
        Me.tabletbl_Trainingseinheit = CType(MyBase.Tables("tbl_Trainingseinheit"), tbl_TrainingseinheitDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Trainingseinheit) Is Nothing) Then
                Me.tabletbl_Trainingseinheit.InitVars()
            End If
        End If
        Me.tableÜbungen = CType(MyBase.Tables("Übungen"), ÜbungenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableÜbungen) Is Nothing) Then
                Me.tableÜbungen.InitVars()
            End If
        End If
        Me.tabletbl_Bemerkung = CType(MyBase.Tables("tbl_Bemerkung"), tbl_BemerkungDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_Bemerkung) Is Nothing) Then
                Me.tabletbl_Bemerkung.InitVars()
            End If
        End If
        Me.relationtbl_Trainingseinheit_Sonstige = Me.Relations("tbl_Trainingseinheit_Sonstige")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsPrint"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPrint.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Uebersichtsjournal = New tbl_UebersichtsjournalDataTable()
        MyBase.Tables.Add(Me.tabletbl_Uebersichtsjournal)
        Me.tabletbl_Peridoden = New tbl_PeridodenDataTable()
        MyBase.Tables.Add(Me.tabletbl_Peridoden)
        Me.tabletbl_Wochenplan = New tbl_WochenplanDataTable()
        MyBase.Tables.Add(Me.tabletbl_Wochenplan)
        Me.tabletbl_Ernähungsplan = New tbl_ErnähungsplanDataTable()
        MyBase.Tables.Add(Me.tabletbl_Ernähungsplan)
        Me.tabletbl_Trainingseinheit = New tbl_TrainingseinheitDataTable()
        MyBase.Tables.Add(Me.tabletbl_Trainingseinheit)
        Me.tableÜbungen = New ÜbungenDataTable()
        MyBase.Tables.Add(Me.tableÜbungen)
        Me.tabletbl_Bemerkung = New tbl_BemerkungDataTable()
        MyBase.Tables.Add(Me.tabletbl_Bemerkung)
        Me.relationtbl_Trainingseinheit_Sonstige = New Global.System.Data.DataRelation("tbl_Trainingseinheit_Sonstige", New Global.System.Data.DataColumn() {Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn}, New Global.System.Data.DataColumn() {Me.tableÜbungen.TE_IDColumn}, False)
        Me.Relations.Add(Me.relationtbl_Trainingseinheit_Sonstige)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Uebersichtsjournal() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Peridoden() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Wochenplan() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Ernähungsplan() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Trainingseinheit() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeÜbungen() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_Bemerkung() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsPrint = New dsPrint()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tbl_UebersichtsjournalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnTag As Global.System.Data.DataColumn

        Private columnTageskategorie As Global.System.Data.DataColumn

        Private columnGewicht As Global.System.Data.DataColumn

        Private columnCPK As Global.System.Data.DataColumn

        Private columnRuhepuls As Global.System.Data.DataColumn

        Private columnTrainingseinheiten As Global.System.Data.DataColumn

        Private columnErnaehrung As Global.System.Data.DataColumn

        Private columnTagesbemerkung As Global.System.Data.DataColumn

        Private columnSchlafqualitaet As Global.System.Data.DataColumn

        Private columnErholung As Global.System.Data.DataColumn

        Private columnAllgemeineVerfassung As Global.System.Data.DataColumn

        Private columnBemerkung As Global.System.Data.DataColumn

        Private columnSchlafdauer As Global.System.Data.DataColumn

        Private columnTageskalorien As Global.System.Data.DataColumn

        Private columnEiweiß As Global.System.Data.DataColumn

        Private columnKohlehydrate As Global.System.Data.DataColumn

        Private columnFett As Global.System.Data.DataColumn

        Private columnKörperfett As Global.System.Data.DataColumn

        Private columnTagessollzustand As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl_Uebersichtsjournal"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TageskategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTageskategorie
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GewichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGewicht
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RuhepulsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuhepuls
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TrainingseinheitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainingseinheiten
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ErnaehrungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErnaehrung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TagesbemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagesbemerkung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SchlafqualitaetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchlafqualitaet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ErholungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErholung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AllgemeineVerfassungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllgemeineVerfassung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SchlafdauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchlafdauer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TageskalorienColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTageskalorien
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EiweißColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEiweiß
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KohlehydrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKohlehydrate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFett
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KörperfettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKörperfett
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TagessollzustandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagessollzustand
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UebersichtsjournalRow
            Get
                Return CType(Me.Rows(index), tbl_UebersichtsjournalRow)
            End Get
        End Property

        Public Event tbl_UebersichtsjournalRowChanging As tbl_UebersichtsjournalRowChangeEventHandler

        Public Event tbl_UebersichtsjournalRowChanged As tbl_UebersichtsjournalRowChangeEventHandler

        Public Event tbl_UebersichtsjournalRowDeleting As tbl_UebersichtsjournalRowChangeEventHandler

        Public Event tbl_UebersichtsjournalRowDeleted As tbl_UebersichtsjournalRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addtbl_UebersichtsjournalRow(ByVal row As tbl_UebersichtsjournalRow)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
