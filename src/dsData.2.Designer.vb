Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_TageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTag_ID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnGewicht As Global.System.Data.DataColumn
        
        Private columnCPK As Global.System.Data.DataColumn
        
        Private columnZyklus_ID As Global.System.Data.DataColumn
        
        Private columnKategorie As Global.System.Data.DataColumn
        
        Private columnUhrzeit_d_Messung As Global.System.Data.DataColumn
        
        Private columnRuhepuls As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnNachtruhe As Global.System.Data.DataColumn
        
        Private columnFeld1 As Global.System.Data.DataColumn
        
        Private columnFeld2 As Global.System.Data.DataColumn
        
        Private columnFeld3 As Global.System.Data.DataColumn
        
        Private columnFeld4 As Global.System.Data.DataColumn
        
        Private columnFeld5 As Global.System.Data.DataColumn
        
        Private columnEntspannung As Global.System.Data.DataColumn
        
        Private columnAllgemeine_Verfassung As Global.System.Data.DataColumn
        
        Private columnSchlafqualität As Global.System.Data.DataColumn
        
        Private columnTagessollzustand As Global.System.Data.DataColumn
        
        Private columnBemerkung_Supplement As Global.System.Data.DataColumn
        
        Private columnKörperfett As Global.System.Data.DataColumn
        
        Private Shared columnUhrzeit_d_Messung_defaultValue As Date = Global.System.DateTime.Parse("01/01/2000 09:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Tage"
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
        Public ReadOnly Property Tag_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GewichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGewicht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zyklus_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZyklus_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Uhrzeit_d_MessungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUhrzeit_d_Messung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RuhepulsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuhepuls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NachtruheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachtruhe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Feld1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Feld2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Feld3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Feld4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Feld5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntspannungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntspannung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allgemeine_VerfassungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllgemeine_Verfassung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchlafqualitätColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchlafqualität
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagessollzustandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagessollzustand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bemerkung_SupplementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung_Supplement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KörperfettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKörperfett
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_TageRow
            Get
                Return CType(Me.Rows(index),tbl_TageRow)
            End Get
        End Property
        
        Public Event tbl_TageRowChanging As tbl_TageRowChangeEventHandler
        
        Public Event tbl_TageRowChanged As tbl_TageRowChangeEventHandler
        
        Public Event tbl_TageRowDeleting As tbl_TageRowChangeEventHandler
        
        Public Event tbl_TageRowDeleted As tbl_TageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_TageRow(ByVal row As tbl_TageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_TageRow(ByVal Datum As Date, ByVal Gewicht As Decimal, ByVal CPK As Decimal, ByVal parenttbl_ZyklenRowBytbl_Tage_tbl_Zyklus As tbl_ZyklenRow, ByVal Kategorie As String, ByVal Uhrzeit_d_Messung As Date, ByVal Ruhepuls As Short, ByVal Bemerkung As String, ByVal Nachtruhe As Decimal, ByVal Feld1 As String, ByVal Feld2 As String, ByVal Feld3 As String, ByVal Feld4 As String, ByVal Feld5 As String, ByVal Entspannung As Decimal, ByVal Allgemeine_Verfassung As Byte, ByVal Schlafqualität As Byte, ByVal Tagessollzustand As String, ByVal Bemerkung_Supplement As String, ByVal Körperfett As Single) As tbl_TageRow
            Dim rowtbl_TageRow As tbl_TageRow = CType(Me.NewRow,tbl_TageRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Datum, Gewicht, CPK, Nothing, Kategorie, Uhrzeit_d_Messung, Ruhepuls, Bemerkung, Nachtruhe, Feld1, Feld2, Feld3, Feld4, Feld5, Entspannung, Allgemeine_Verfassung, Schlafqualität, Tagessollzustand, Bemerkung_Supplement, Körperfett}
            If (Not (parenttbl_ZyklenRowBytbl_Tage_tbl_Zyklus) Is Nothing) Then
                columnValuesArray(4) = parenttbl_ZyklenRowBytbl_Tage_tbl_Zyklus(0)
            End If
            rowtbl_TageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_TageRow)
            Return rowtbl_TageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTag_ID(ByVal Tag_ID As Integer) As tbl_TageRow
            Return CType(Me.Rows.Find(New Object() {Tag_ID}),tbl_TageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_TageDataTable = CType(MyBase.Clone,tbl_TageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_TageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTag_ID = MyBase.Columns("Tag_ID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnGewicht = MyBase.Columns("Gewicht")
            Me.columnCPK = MyBase.Columns("CPK")
            Me.columnZyklus_ID = MyBase.Columns("Zyklus_ID")
            Me.columnKategorie = MyBase.Columns("Kategorie")
            Me.columnUhrzeit_d_Messung = MyBase.Columns("Uhrzeit_d_Messung")
            Me.columnRuhepuls = MyBase.Columns("Ruhepuls")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnNachtruhe = MyBase.Columns("Nachtruhe")
            Me.columnFeld1 = MyBase.Columns("Feld1")
            Me.columnFeld2 = MyBase.Columns("Feld2")
            Me.columnFeld3 = MyBase.Columns("Feld3")
            Me.columnFeld4 = MyBase.Columns("Feld4")
            Me.columnFeld5 = MyBase.Columns("Feld5")
            Me.columnEntspannung = MyBase.Columns("Entspannung")
            Me.columnAllgemeine_Verfassung = MyBase.Columns("Allgemeine_Verfassung")
            Me.columnSchlafqualität = MyBase.Columns("Schlafqualität")
            Me.columnTagessollzustand = MyBase.Columns("Tagessollzustand")
            Me.columnBemerkung_Supplement = MyBase.Columns("Bemerkung_Supplement")
            Me.columnKörperfett = MyBase.Columns("Körperfett")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbl_ZyklenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zyklus_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZyklus_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZyklusnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZyklusname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GewichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGewicht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ZyklenRow
            Get
                Return CType(Me.Rows(index),tbl_ZyklenRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ZyklenRow(ByVal row As tbl_ZyklenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ZyklenRow(ByVal Zyklusname As String, ByVal Gewicht As Decimal, ByVal Bemerkung As String) As tbl_ZyklenRow
            Dim rowtbl_ZyklenRow As tbl_ZyklenRow = CType(Me.NewRow,tbl_ZyklenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Zyklusname, Gewicht, Bemerkung}
            rowtbl_ZyklenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ZyklenRow)
            Return rowtbl_ZyklenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByZyklus_ID(ByVal Zyklus_ID As Integer) As tbl_ZyklenRow
            Return CType(Me.Rows.Find(New Object() {Zyklus_ID}),tbl_ZyklenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ZyklenDataTable = CType(MyBase.Clone,tbl_ZyklenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ZyklenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnZyklus_ID = MyBase.Columns("Zyklus_ID")
            Me.columnZyklusname = MyBase.Columns("Zyklusname")
            Me.columnGewicht = MyBase.Columns("Gewicht")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnZyklus_ID = New Global.System.Data.DataColumn("Zyklus_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZyklus_ID)
            Me.columnZyklusname = New Global.System.Data.DataColumn("Zyklusname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZyklusname)
            Me.columnGewicht = New Global.System.Data.DataColumn("Gewicht", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGewicht)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnZyklus_ID}, true))
            Me.columnZyklus_ID.AutoIncrement = true
            Me.columnZyklus_ID.AllowDBNull = false
            Me.columnZyklus_ID.Unique = true
            Me.columnGewicht.DefaultValue = CType(0,Decimal)
            Me.columnBemerkung.DefaultValue = CType(" ",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ZyklenRow() As tbl_ZyklenRow
            Return CType(Me.NewRow,tbl_ZyklenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ZyklenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ZyklenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_ZyklenRowChanged(Me, New tbl_ZyklenRowChangeEvent(CType(e.Row,tbl_ZyklenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_ZyklenRowChanging(Me, New tbl_ZyklenRowChangeEvent(CType(e.Row,tbl_ZyklenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_ZyklenRowDeleted(Me, New tbl_ZyklenRowChangeEvent(CType(e.Row,tbl_ZyklenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_ZyklenRowDeleting(Me, New tbl_ZyklenRowChangeEvent(CType(e.Row,tbl_ZyklenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ZyklenRow(ByVal row As tbl_ZyklenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsData = New dsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_ZyklenDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
