Option Strict Off
Option Explicit On

Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_UebersichtsjournalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addtbl_UebersichtsjournalRow( _
                    ByVal Tag As String,  _
                    ByVal Tageskategorie As String,  _
                    ByVal Gewicht As String,  _
                    ByVal CPK As String,  _
                    ByVal Ruhepuls As String,  _
                    ByVal Trainingseinheiten As String,  _
                    ByVal Ernaehrung As String,  _
                    ByVal Tagesbemerkung As String,  _
                    ByVal Schlafqualitaet As String,  _
                    ByVal Erholung As String,  _
                    ByVal AllgemeineVerfassung As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal Schlafdauer As String,  _
                    ByVal Tageskalorien As String,  _
                    ByVal Eiweiß As String,  _
                    ByVal Kohlehydrate As String,  _
                    ByVal Fett As String,  _
                    ByVal Körperfett As Single,  _
                    ByVal Tagessollzustand As String) As tbl_UebersichtsjournalRow
            Dim rowtbl_UebersichtsjournalRow As tbl_UebersichtsjournalRow = CType(Me.NewRow,tbl_UebersichtsjournalRow)
            Dim columnValuesArray() As Object = New Object() {Tag, Tageskategorie, Gewicht, CPK, Ruhepuls, Trainingseinheiten, Ernaehrung, Tagesbemerkung, Schlafqualitaet, Erholung, AllgemeineVerfassung, Bemerkung, Schlafdauer, Tageskalorien, Eiweiß, Kohlehydrate, Fett, Körperfett, Tagessollzustand}
            rowtbl_UebersichtsjournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UebersichtsjournalRow)
            Return rowtbl_UebersichtsjournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UebersichtsjournalDataTable = CType(MyBase.Clone,tbl_UebersichtsjournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UebersichtsjournalDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnTag = Me.Columns("Tag")
            Me.columnTageskategorie = Me.Columns("Tageskategorie")
            Me.columnGewicht = Me.Columns("Gewicht")
            Me.columnCPK = Me.Columns("CPK")
            Me.columnRuhepuls = Me.Columns("Ruhepuls")
            Me.columnTrainingseinheiten = Me.Columns("Trainingseinheiten")
            Me.columnErnaehrung = Me.Columns("Ernaehrung")
            Me.columnTagesbemerkung = Me.Columns("Tagesbemerkung")
            Me.columnSchlafqualitaet = Me.Columns("Schlafqualitaet")
            Me.columnErholung = Me.Columns("Erholung")
            Me.columnAllgemeineVerfassung = Me.Columns("AllgemeineVerfassung")
            Me.columnBemerkung = Me.Columns("Bemerkung")
            Me.columnSchlafdauer = Me.Columns("Schlafdauer")
            Me.columnTageskalorien = Me.Columns("Tageskalorien")
            Me.columnEiweiß = Me.Columns("Eiweiß")
            Me.columnKohlehydrate = Me.Columns("Kohlehydrate")
            Me.columnFett = Me.Columns("Fett")
            Me.columnKörperfett = Me.Columns("Körperfett")
            Me.columnTagessollzustand = Me.Columns("Tagessollzustand")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTag)
            Me.columnTageskategorie = New Global.System.Data.DataColumn("Tageskategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTageskategorie)
            Me.columnGewicht = New Global.System.Data.DataColumn("Gewicht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGewicht)
            Me.columnCPK = New Global.System.Data.DataColumn("CPK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCPK)
            Me.columnRuhepuls = New Global.System.Data.DataColumn("Ruhepuls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRuhepuls)
            Me.columnTrainingseinheiten = New Global.System.Data.DataColumn("Trainingseinheiten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrainingseinheiten)
            Me.columnErnaehrung = New Global.System.Data.DataColumn("Ernaehrung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnErnaehrung)
            Me.columnTagesbemerkung = New Global.System.Data.DataColumn("Tagesbemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTagesbemerkung)
            Me.columnSchlafqualitaet = New Global.System.Data.DataColumn("Schlafqualitaet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSchlafqualitaet)
            Me.columnErholung = New Global.System.Data.DataColumn("Erholung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnErholung)
            Me.columnAllgemeineVerfassung = New Global.System.Data.DataColumn("AllgemeineVerfassung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAllgemeineVerfassung)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBemerkung)
            Me.columnSchlafdauer = New Global.System.Data.DataColumn("Schlafdauer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSchlafdauer)
            Me.columnTageskalorien = New Global.System.Data.DataColumn("Tageskalorien", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTageskalorien)
            Me.columnEiweiß = New Global.System.Data.DataColumn("Eiweiß", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEiweiß)
            Me.columnKohlehydrate = New Global.System.Data.DataColumn("Kohlehydrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKohlehydrate)
            Me.columnFett = New Global.System.Data.DataColumn("Fett", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFett)
            Me.columnKörperfett = New Global.System.Data.DataColumn("Körperfett", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKörperfett)
            Me.columnTagessollzustand = New Global.System.Data.DataColumn("Tagessollzustand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTagessollzustand)
            Me.columnTag.DefaultValue = CType("",String)
            Me.columnTageskategorie.DefaultValue = CType("",String)
            Me.columnGewicht.DefaultValue = CType("",String)
            Me.columnCPK.DefaultValue = CType("",String)
            Me.columnRuhepuls.DefaultValue = CType("",String)
            Me.columnTrainingseinheiten.DefaultValue = CType("",String)
            Me.columnErnaehrung.DefaultValue = CType("",String)
            Me.columnTagesbemerkung.DefaultValue = CType("",String)
            Me.columnSchlafqualitaet.DefaultValue = CType("",String)
            Me.columnErholung.DefaultValue = CType("",String)
            Me.columnAllgemeineVerfassung.DefaultValue = CType("",String)
            Me.columnBemerkung.DefaultValue = CType("",String)
            Me.columnSchlafdauer.DefaultValue = CType("",String)
            Me.columnTageskalorien.DefaultValue = CType("",String)
            Me.columnEiweiß.DefaultValue = CType("",String)
            Me.columnKohlehydrate.DefaultValue = CType("",String)
            Me.columnFett.DefaultValue = CType("",String)
            Me.columnKörperfett.DefaultValue = CType(0,Single)
            Me.columnTagessollzustand.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newtbl_UebersichtsjournalRow() As tbl_UebersichtsjournalRow
            Return CType(Me.NewRow,tbl_UebersichtsjournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UebersichtsjournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UebersichtsjournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_UebersichtsjournalRowChanged(Me, New tbl_UebersichtsjournalRowChangeEvent(CType(e.Row,tbl_UebersichtsjournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_UebersichtsjournalRowChanging(Me, New tbl_UebersichtsjournalRowChangeEvent(CType(e.Row,tbl_UebersichtsjournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_UebersichtsjournalRowDeleted(Me, New tbl_UebersichtsjournalRowChangeEvent(CType(e.Row,tbl_UebersichtsjournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_UebersichtsjournalRowDeleting(Me, New tbl_UebersichtsjournalRowChangeEvent(CType(e.Row,tbl_UebersichtsjournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removetbl_UebersichtsjournalRow(ByVal row As tbl_UebersichtsjournalRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsPrint = New dsPrint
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
            attribute2.FixedValue = "tbl_UebersichtsjournalDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_PeridodenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPeriode As Global.System.Data.DataColumn
        
        Private columnvonbis As Global.System.Data.DataColumn
        
        Private columnDauer As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Peridoden"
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
        Public ReadOnly Property PeriodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vonbisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvonbis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDauer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_PeridodenRow
            Get
                Return CType(Me.Rows(index),tbl_PeridodenRow)
            End Get
        End Property
        
        Public Event tbl_PeridodenRowChanging As tbl_PeridodenRowChangeEventHandler
        
        Public Event tbl_PeridodenRowChanged As tbl_PeridodenRowChangeEventHandler
        
        Public Event tbl_PeridodenRowDeleting As tbl_PeridodenRowChangeEventHandler
        
        Public Event tbl_PeridodenRowDeleted As tbl_PeridodenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_PeridodenRow(ByVal row As tbl_PeridodenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_PeridodenRow(ByVal Periode As String, ByVal vonbis As String, ByVal Dauer As String, ByVal Bemerkung As String) As tbl_PeridodenRow
            Dim rowtbl_PeridodenRow As tbl_PeridodenRow = CType(Me.NewRow,tbl_PeridodenRow)
            Dim columnValuesArray() As Object = New Object() {Periode, vonbis, Dauer, Bemerkung}
            rowtbl_PeridodenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_PeridodenRow)
            Return rowtbl_PeridodenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_PeridodenDataTable = CType(MyBase.Clone,tbl_PeridodenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_PeridodenDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPeriode = Me.Columns("Periode")
            Me.columnvonbis = Me.Columns("vonbis")
            Me.columnDauer = Me.Columns("Dauer")
            Me.columnBemerkung = Me.Columns("Bemerkung")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPeriode = New Global.System.Data.DataColumn("Periode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPeriode)
            Me.columnvonbis = New Global.System.Data.DataColumn("vonbis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvonbis)
            Me.columnDauer = New Global.System.Data.DataColumn("Dauer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDauer)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBemerkung)
            Me.columnPeriode.DefaultValue = CType("",String)
            Me.columnvonbis.DefaultValue = CType("",String)
            Me.columnDauer.DefaultValue = CType("",String)
            Me.columnBemerkung.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_PeridodenRow() As tbl_PeridodenRow
            Return CType(Me.NewRow,tbl_PeridodenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_PeridodenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_PeridodenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_PeridodenRowChanged(Me, New tbl_PeridodenRowChangeEvent(CType(e.Row,tbl_PeridodenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_PeridodenRowChanging(Me, New tbl_PeridodenRowChangeEvent(CType(e.Row,tbl_PeridodenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_PeridodenRowDeleted(Me, New tbl_PeridodenRowChangeEvent(CType(e.Row,tbl_PeridodenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_PeridodenRowDeleting(Me, New tbl_PeridodenRowChangeEvent(CType(e.Row,tbl_PeridodenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_PeridodenRow(ByVal row As tbl_PeridodenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsPrint = New dsPrint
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
            attribute2.FixedValue = "tbl_PeridodenDataTable"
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
    End Class
    
End Class
