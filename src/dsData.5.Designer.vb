Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ErnährungDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tbl_ErnährungRowDeleting As tbl_ErnährungRowChangeEventHandler
        
        Public Event tbl_ErnährungRowDeleted As tbl_ErnährungRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ErnährungRow(ByVal row As tbl_ErnährungRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ErnährungRow(ByVal Kategorie_soll As String, ByVal Fett_g_soll As Decimal, ByVal Kohlenhydrate_g_soll As Decimal, ByVal Tag_ID As Integer, ByVal Ernährung_kcal_soll As Decimal, ByVal Kohlenhydrate_g_ist As Decimal, ByVal Ernährung_kcal_ist As Decimal, ByVal Intensität As Short, ByVal Kategorie_ist As String, ByVal Bemerkung As String, ByVal Gewicht As Decimal, ByVal Eiweiß_g_kg_ist As Decimal, ByVal Eiweiß_g_kg_soll As Decimal, ByVal Ernährung_kJ_soll As Single, ByVal Ernährung_kJ_ist As Single) As tbl_ErnährungRow
            Dim rowtbl_ErnährungRow As tbl_ErnährungRow = CType(Me.NewRow,tbl_ErnährungRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Kategorie_soll, Fett_g_soll, Kohlenhydrate_g_soll, Tag_ID, Ernährung_kcal_soll, Kohlenhydrate_g_ist, Ernährung_kcal_ist, Intensität, Kategorie_ist, Bemerkung, Gewicht, Eiweiß_g_kg_ist, Eiweiß_g_kg_soll, Ernährung_kJ_soll, Ernährung_kJ_ist}
            rowtbl_ErnährungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ErnährungRow)
            Return rowtbl_ErnährungRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByErnährungs_ID(ByVal Ernährungs_ID As Integer) As tbl_ErnährungRow
            Return CType(Me.Rows.Find(New Object() {Ernährungs_ID}),tbl_ErnährungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ErnährungDataTable = CType(MyBase.Clone,tbl_ErnährungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ErnährungDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnErnährungs_ID = MyBase.Columns("Ernährungs_ID")
            Me.columnKategorie_soll = MyBase.Columns("Kategorie_soll")
            Me.columnFett_g_soll = MyBase.Columns("Fett_g_soll")
            Me.columnKohlenhydrate_g_soll = MyBase.Columns("Kohlenhydrate_g_soll")
            Me.columnTag_ID = MyBase.Columns("Tag_ID")
            Me.columnErnährung_kcal_soll = MyBase.Columns("Ernährung_kcal_soll")
            Me.columnKohlenhydrate_g_ist = MyBase.Columns("Kohlenhydrate_g_ist")
            Me.columnErnährung_kcal_ist = MyBase.Columns("Ernährung_kcal_ist")
            Me.columnIntensität = MyBase.Columns("Intensität")
            Me.columnKategorie_ist = MyBase.Columns("Kategorie_ist")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnGewicht = MyBase.Columns("Gewicht")
            Me.columnEiweiß_g_kg_ist = MyBase.Columns("Eiweiß_g_kg_ist")
            Me.columnEiweiß_g_kg_soll = MyBase.Columns("Eiweiß_g_kg_soll")
            Me.columnErnährung_kJ_soll = MyBase.Columns("Ernährung_kJ_soll")
            Me.columnErnährung_kJ_ist = MyBase.Columns("Ernährung_kJ_ist")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnErnährungs_ID = New Global.System.Data.DataColumn("Ernährungs_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährungs_ID)
            Me.columnKategorie_soll = New Global.System.Data.DataColumn("Kategorie_soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorie_soll)
            Me.columnFett_g_soll = New Global.System.Data.DataColumn("Fett_g_soll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFett_g_soll)
            Me.columnKohlenhydrate_g_soll = New Global.System.Data.DataColumn("Kohlenhydrate_g_soll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKohlenhydrate_g_soll)
            Me.columnTag_ID = New Global.System.Data.DataColumn("Tag_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag_ID)
            Me.columnErnährung_kcal_soll = New Global.System.Data.DataColumn("Ernährung_kcal_soll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährung_kcal_soll)
            Me.columnKohlenhydrate_g_ist = New Global.System.Data.DataColumn("Kohlenhydrate_g_ist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKohlenhydrate_g_ist)
            Me.columnErnährung_kcal_ist = New Global.System.Data.DataColumn("Ernährung_kcal_ist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährung_kcal_ist)
            Me.columnIntensität = New Global.System.Data.DataColumn("Intensität", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntensität)
            Me.columnKategorie_ist = New Global.System.Data.DataColumn("Kategorie_ist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorie_ist)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnGewicht = New Global.System.Data.DataColumn("Gewicht", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGewicht)
            Me.columnEiweiß_g_kg_ist = New Global.System.Data.DataColumn("Eiweiß_g_kg_ist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEiweiß_g_kg_ist)
            Me.columnEiweiß_g_kg_soll = New Global.System.Data.DataColumn("Eiweiß_g_kg_soll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEiweiß_g_kg_soll)
            Me.columnErnährung_kJ_soll = New Global.System.Data.DataColumn("Ernährung_kJ_soll", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährung_kJ_soll)
            Me.columnErnährung_kJ_ist = New Global.System.Data.DataColumn("Ernährung_kJ_ist", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährung_kJ_ist)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnErnährungs_ID}, true))
            Me.columnErnährungs_ID.AutoIncrement = true
            Me.columnErnährungs_ID.AllowDBNull = false
            Me.columnErnährungs_ID.Unique = true
            Me.columnKategorie_soll.DefaultValue = CType("",String)
            Me.columnFett_g_soll.DefaultValue = CType(0,Decimal)
            Me.columnKohlenhydrate_g_soll.DefaultValue = CType(0,Decimal)
            Me.columnErnährung_kcal_soll.DefaultValue = CType(0,Decimal)
            Me.columnKohlenhydrate_g_ist.DefaultValue = CType(0,Decimal)
            Me.columnErnährung_kcal_ist.DefaultValue = CType(0,Decimal)
            Me.columnIntensität.DefaultValue = CType(0,Short)
            Me.columnKategorie_ist.DefaultValue = CType("",String)
            Me.columnBemerkung.DefaultValue = CType("",String)
            Me.columnGewicht.DefaultValue = CType(0,Decimal)
            Me.columnEiweiß_g_kg_ist.DefaultValue = CType(0,Decimal)
            Me.columnEiweiß_g_kg_soll.DefaultValue = CType(0,Decimal)
            Me.columnErnährung_kJ_soll.DefaultValue = CType(0,Single)
            Me.columnErnährung_kJ_ist.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ErnährungRow() As tbl_ErnährungRow
            Return CType(Me.NewRow,tbl_ErnährungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ErnährungRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ErnährungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_ErnährungRowChanged(Me, New tbl_ErnährungRowChangeEvent(CType(e.Row,tbl_ErnährungRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_ErnährungRowChanging(Me, New tbl_ErnährungRowChangeEvent(CType(e.Row,tbl_ErnährungRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_ErnährungRowDeleted(Me, New tbl_ErnährungRowChangeEvent(CType(e.Row,tbl_ErnährungRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_ErnährungRowDeleting(Me, New tbl_ErnährungRowChangeEvent(CType(e.Row,tbl_ErnährungRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ErnährungRow(ByVal row As tbl_ErnährungRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsData = New dsData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_ErnährungDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub tbl_ErnährungDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Ernährung_kcal_sollColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KraftDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnArt As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnTE_ID As Global.System.Data.DataColumn
        
        Private columnÜbungsname As Global.System.Data.DataColumn
        
        Private columnEinheit As Global.System.Data.DataColumn
        
        Private columnpos As Global.System.Data.DataColumn
        
        Private columnLeistung_soll As Global.System.Data.DataColumn
        
        Private columnLeistung_ist As Global.System.Data.DataColumn
        
        Private columnWh_soll As Global.System.Data.DataColumn
        
        Private columnWh_ist As Global.System.Data.DataColumn
        
        Private columnSatz_ist As Global.System.Data.DataColumn
        
        Private columnSatz_soll As Global.System.Data.DataColumn
        
        Private columnPause_ist As Global.System.Data.DataColumn
        
        Private columnPause_soll As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kraft"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÜbungsnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÜbungsname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EinheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinheit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property posColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Leistung_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeistung_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Leistung_istColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeistung_ist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wh_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWh_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wh_istColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWh_ist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Satz_istColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatz_ist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Satz_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatz_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pause_istColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPause_ist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pause_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPause_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KraftRow
            Get
                Return CType(Me.Rows(index),KraftRow)
            End Get
        End Property
        
        Public Event KraftRowChanging As KraftRowChangeEventHandler
        
        Public Event KraftRowChanged As KraftRowChangeEventHandler
        
        Public Event KraftRowDeleting As KraftRowChangeEventHandler
        
        Public Event KraftRowDeleted As KraftRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKraftRow(ByVal row As KraftRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKraftRow(ByVal Art As String, ByVal Bemerkung As String, ByVal TE_ID As Integer, ByVal Übungsname As String, ByVal Einheit As String, ByVal pos As Single, ByVal Leistung_soll As String, ByVal Leistung_ist As String, ByVal Wh_soll As String, ByVal Wh_ist As String, ByVal Satz_ist As String, ByVal Satz_soll As String, ByVal Pause_ist As String, ByVal Pause_soll As String) As KraftRow
            Dim rowKraftRow As KraftRow = CType(Me.NewRow,KraftRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Art, Bemerkung, TE_ID, Übungsname, Einheit, pos, Leistung_soll, Leistung_ist, Wh_soll, Wh_ist, Satz_ist, Satz_soll, Pause_ist, Pause_soll}
            rowKraftRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKraftRow)
            Return rowKraftRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As KraftRow
            Return CType(Me.Rows.Find(New Object() {ID}),KraftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KraftDataTable = CType(MyBase.Clone,KraftDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KraftDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnTE_ID = MyBase.Columns("TE_ID")
            Me.columnÜbungsname = MyBase.Columns("Übungsname")
            Me.columnEinheit = MyBase.Columns("Einheit")
            Me.columnpos = MyBase.Columns("pos")
            Me.columnLeistung_soll = MyBase.Columns("Leistung_soll")
            Me.columnLeistung_ist = MyBase.Columns("Leistung_ist")
            Me.columnWh_soll = MyBase.Columns("Wh_soll")
            Me.columnWh_ist = MyBase.Columns("Wh_ist")
            Me.columnSatz_ist = MyBase.Columns("Satz_ist")
            Me.columnSatz_soll = MyBase.Columns("Satz_soll")
            Me.columnPause_ist = MyBase.Columns("Pause_ist")
            Me.columnPause_soll = MyBase.Columns("Pause_soll")
        End Sub
        
    End Class
    
End Class
