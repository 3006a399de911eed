Option Strict Off
Option Explicit On

Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_WochenplanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnTageskategorie As Global.System.Data.DataColumn
        
        Private columnTageszustand As Global.System.Data.DataColumn
        
        Private columnTrainingskat As Global.System.Data.DataColumn
        
        Private columnErnährungskategorie As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Wochenplan"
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
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TageskategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTageskategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TageszustandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTageszustand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrainingskatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainingskat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErnährungskategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErnährungskategorie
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_WochenplanRow
            Get
                Return CType(Me.Rows(index),tbl_WochenplanRow)
            End Get
        End Property
        
        Public Event tbl_WochenplanRowChanging As tbl_WochenplanRowChangeEventHandler
        
        Public Event tbl_WochenplanRowChanged As tbl_WochenplanRowChangeEventHandler
        
        Public Event tbl_WochenplanRowDeleting As tbl_WochenplanRowChangeEventHandler
        
        Public Event tbl_WochenplanRowDeleted As tbl_WochenplanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_WochenplanRow(ByVal row As tbl_WochenplanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_WochenplanRow(ByVal Datum As String, ByVal Tageskategorie As String, ByVal Tageszustand As String, ByVal Trainingskat As String, ByVal Ernährungskategorie As String) As tbl_WochenplanRow
            Dim rowtbl_WochenplanRow As tbl_WochenplanRow = CType(Me.NewRow,tbl_WochenplanRow)
            Dim columnValuesArray() As Object = New Object() {Datum, Tageskategorie, Tageszustand, Trainingskat, Ernährungskategorie}
            rowtbl_WochenplanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_WochenplanRow)
            Return rowtbl_WochenplanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_WochenplanDataTable = CType(MyBase.Clone,tbl_WochenplanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_WochenplanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnTageskategorie = MyBase.Columns("Tageskategorie")
            Me.columnTageszustand = MyBase.Columns("Tageszustand")
            Me.columnTrainingskat = MyBase.Columns("Trainingskat")
            Me.columnErnährungskategorie = MyBase.Columns("Ernährungskategorie")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnTageskategorie = New Global.System.Data.DataColumn("Tageskategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTageskategorie)
            Me.columnTageszustand = New Global.System.Data.DataColumn("Tageszustand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTageszustand)
            Me.columnTrainingskat = New Global.System.Data.DataColumn("Trainingskat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrainingskat)
            Me.columnErnährungskategorie = New Global.System.Data.DataColumn("Ernährungskategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErnährungskategorie)
            Me.columnDatum.DefaultValue = CType("",String)
            Me.columnTageskategorie.DefaultValue = CType("",String)
            Me.columnTageszustand.DefaultValue = CType("",String)
            Me.columnTrainingskat.DefaultValue = CType("",String)
            Me.columnErnährungskategorie.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_WochenplanRow() As tbl_WochenplanRow
            Return CType(Me.NewRow,tbl_WochenplanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_WochenplanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_WochenplanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_WochenplanRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_WochenplanRowChanged(Me, New tbl_WochenplanRowChangeEvent(CType(e.Row,tbl_WochenplanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_WochenplanRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_WochenplanRowChanging(Me, New tbl_WochenplanRowChangeEvent(CType(e.Row,tbl_WochenplanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_WochenplanRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_WochenplanRowDeleted(Me, New tbl_WochenplanRowChangeEvent(CType(e.Row,tbl_WochenplanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_WochenplanRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_WochenplanRowDeleting(Me, New tbl_WochenplanRowChangeEvent(CType(e.Row,tbl_WochenplanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_WochenplanRow(ByVal row As tbl_WochenplanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPrint = New dsPrint()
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
            attribute2.FixedValue = "tbl_WochenplanDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_ErnähungsplanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTageskategorie As Global.System.Data.DataColumn
        
        Private columnErnaeherungskategorie As Global.System.Data.DataColumn
        
        Private columnErnaehrung As Global.System.Data.DataColumn
        
        Private columnFett_in_g As Global.System.Data.DataColumn
        
        Private columnFett_in_kcal As Global.System.Data.DataColumn
        
        Private columnEiweiß_in_g_KG As Global.System.Data.DataColumn
        
        Private columnEiweiß_in_g As Global.System.Data.DataColumn
        
        Private columnEiweiß_in_kcal As Global.System.Data.DataColumn
        
        Private columnKohlenhydrate_in_g As Global.System.Data.DataColumn
        
        Private columnKohlenhydrate_in_kcal As Global.System.Data.DataColumn
        
        Private columnTag As Global.System.Data.DataColumn
        
        Private columnSupplemente As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Ernähungsplan"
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
        Public ReadOnly Property TageskategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTageskategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErnaeherungskategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErnaeherungskategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErnaehrungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErnaehrung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fett_in_gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFett_in_g
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fett_in_kcalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFett_in_kcal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Eiweiß_in_g_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEiweiß_in_g_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Eiweiß_in_gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEiweiß_in_g
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Eiweiß_in_kcalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEiweiß_in_kcal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kohlenhydrate_in_gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKohlenhydrate_in_g
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kohlenhydrate_in_kcalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKohlenhydrate_in_kcal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupplementeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplemente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ErnähungsplanRow
            Get
                Return CType(Me.Rows(index),tbl_ErnähungsplanRow)
            End Get
        End Property
        
        Public Event tbl_ErnähungsplanRowChanging As tbl_ErnähungsplanRowChangeEventHandler
        
        Public Event tbl_ErnähungsplanRowChanged As tbl_ErnähungsplanRowChangeEventHandler
        
        Public Event tbl_ErnähungsplanRowDeleting As tbl_ErnähungsplanRowChangeEventHandler
        
        Public Event tbl_ErnähungsplanRowDeleted As tbl_ErnähungsplanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ErnähungsplanRow(ByVal row As tbl_ErnähungsplanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ErnähungsplanRow(ByVal Tageskategorie As String, ByVal Ernaeherungskategorie As String, ByVal Ernaehrung As String, ByVal Fett_in_g As String, ByVal Fett_in_kcal As String, ByVal Eiweiß_in_g_KG As String, ByVal Eiweiß_in_g As String, ByVal Eiweiß_in_kcal As String, ByVal Kohlenhydrate_in_g As String, ByVal Kohlenhydrate_in_kcal As String, ByVal Tag As String, ByVal Supplemente As String, ByVal Bemerkung As String) As tbl_ErnähungsplanRow
            Dim rowtbl_ErnähungsplanRow As tbl_ErnähungsplanRow = CType(Me.NewRow,tbl_ErnähungsplanRow)
            Dim columnValuesArray() As Object = New Object() {Tageskategorie, Ernaeherungskategorie, Ernaehrung, Fett_in_g, Fett_in_kcal, Eiweiß_in_g_KG, Eiweiß_in_g, Eiweiß_in_kcal, Kohlenhydrate_in_g, Kohlenhydrate_in_kcal, Tag, Supplemente, Bemerkung}
            rowtbl_ErnähungsplanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ErnähungsplanRow)
            Return rowtbl_ErnähungsplanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ErnähungsplanDataTable = CType(MyBase.Clone,tbl_ErnähungsplanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ErnähungsplanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTageskategorie = MyBase.Columns("Tageskategorie")
            Me.columnErnaeherungskategorie = MyBase.Columns("Ernaeherungskategorie")
            Me.columnErnaehrung = MyBase.Columns("Ernaehrung")
            Me.columnFett_in_g = MyBase.Columns("Fett_in_g")
            Me.columnFett_in_kcal = MyBase.Columns("Fett_in_kcal")
            Me.columnEiweiß_in_g_KG = MyBase.Columns("Eiweiß_in_g_KG")
            Me.columnEiweiß_in_g = MyBase.Columns("Eiweiß_in_g")
            Me.columnEiweiß_in_kcal = MyBase.Columns("Eiweiß_in_kcal")
            Me.columnKohlenhydrate_in_g = MyBase.Columns("Kohlenhydrate_in_g")
            Me.columnKohlenhydrate_in_kcal = MyBase.Columns("Kohlenhydrate_in_kcal")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnSupplemente = MyBase.Columns("Supplemente")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
        End Sub
        
    End Class
    
End Class
