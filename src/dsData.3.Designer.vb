Option Strict Off
Option Explicit On

Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_TageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTag_ID = New Global.System.Data.DataColumn("Tag_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag_ID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnGewicht = New Global.System.Data.DataColumn("Gewicht", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGewicht)
            Me.columnCPK = New Global.System.Data.DataColumn("CPK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPK)
            Me.columnZyklus_ID = New Global.System.Data.DataColumn("Zyklus_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZyklus_ID)
            Me.columnKategorie = New Global.System.Data.DataColumn("Kategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorie)
            Me.columnUhrzeit_d_Messung = New Global.System.Data.DataColumn("Uhrzeit_d_Messung", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhrzeit_d_Messung)
            Me.columnRuhepuls = New Global.System.Data.DataColumn("Ruhepuls", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuhepuls)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnNachtruhe = New Global.System.Data.DataColumn("Nachtruhe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtruhe)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            Me.columnFeld2 = New Global.System.Data.DataColumn("Feld2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld2)
            Me.columnFeld3 = New Global.System.Data.DataColumn("Feld3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld3)
            Me.columnFeld4 = New Global.System.Data.DataColumn("Feld4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld4)
            Me.columnFeld5 = New Global.System.Data.DataColumn("Feld5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld5)
            Me.columnEntspannung = New Global.System.Data.DataColumn("Entspannung", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntspannung)
            Me.columnAllgemeine_Verfassung = New Global.System.Data.DataColumn("Allgemeine_Verfassung", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllgemeine_Verfassung)
            Me.columnSchlafqualität = New Global.System.Data.DataColumn("Schlafqualität", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchlafqualität)
            Me.columnTagessollzustand = New Global.System.Data.DataColumn("Tagessollzustand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagessollzustand)
            Me.columnBemerkung_Supplement = New Global.System.Data.DataColumn("Bemerkung_Supplement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung_Supplement)
            Me.columnKörperfett = New Global.System.Data.DataColumn("Körperfett", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKörperfett)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTag_ID}, true))
            Me.columnTag_ID.AutoIncrement = true
            Me.columnTag_ID.AllowDBNull = false
            Me.columnTag_ID.Unique = true
            Me.columnGewicht.DefaultValue = CType(0D,Decimal)
            Me.columnCPK.DefaultValue = CType(0D,Decimal)
            Me.columnZyklus_ID.AllowDBNull = false
            Me.columnKategorie.DefaultValue = ""
            Me.columnUhrzeit_d_Messung.DefaultValue = CType(columnUhrzeit_d_Messung_defaultValue,Date)
            Me.columnRuhepuls.DefaultValue = CType(0,Short)
            Me.columnBemerkung.DefaultValue = ""
            Me.columnNachtruhe.DefaultValue = CType(0D,Decimal)
            Me.columnFeld1.DefaultValue = ""
            Me.columnFeld2.DefaultValue = ""
            Me.columnFeld3.DefaultValue = ""
            Me.columnFeld4.DefaultValue = ""
            Me.columnFeld5.DefaultValue = ""
            Me.columnEntspannung.DefaultValue = CType(0D,Decimal)
            Me.columnAllgemeine_Verfassung.DefaultValue = CType(1,Byte)
            Me.columnSchlafqualität.DefaultValue = CType(1,Byte)
            Me.columnTagessollzustand.DefaultValue = ""
            Me.columnBemerkung_Supplement.DefaultValue = ""
            Me.columnKörperfett.DefaultValue = CType(0!,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_TageRow() As tbl_TageRow
            Return CType(Me.NewRow,tbl_TageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_TageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_TageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_TageRowChanged(Me, New tbl_TageRowChangeEvent(CType(e.Row,tbl_TageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_TageRowChanging(Me, New tbl_TageRowChangeEvent(CType(e.Row,tbl_TageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_TageRowDeleted(Me, New tbl_TageRowChangeEvent(CType(e.Row,tbl_TageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_TageRowDeleting(Me, New tbl_TageRowChangeEvent(CType(e.Row,tbl_TageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_TageRow(ByVal row As tbl_TageRow)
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
            attribute2.FixedValue = "tbl_TageDataTable"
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
        
        Private Sub tbl_TageDataTable_tbl_TageRowChanging(ByVal sender As Object, ByVal e As tbl_TageRowChangeEvent) Handles Me.tbl_TageRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_TrainingseinheitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTrainingseinheit_ID As Global.System.Data.DataColumn
        
        Private columnTag_ID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnStartzeit As Global.System.Data.DataColumn
        
        Private columnPos As Global.System.Data.DataColumn
        
        Private columnÜbungsart As Global.System.Data.DataColumn
        
        Private Shared columnStartzeit_defaultValue As Date = Date.Parse("01/01/2000 09:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Trainingseinheit"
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
        Public ReadOnly Property Trainingseinheit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainingseinheit_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tag_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartzeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÜbungsartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÜbungsart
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_TrainingseinheitRow
            Get
                Return CType(Me.Rows(index),tbl_TrainingseinheitRow)
            End Get
        End Property
        
        Public Event tbl_TrainingseinheitRowChanging As tbl_TrainingseinheitRowChangeEventHandler
        
        Public Event tbl_TrainingseinheitRowChanged As tbl_TrainingseinheitRowChangeEventHandler
        
        Public Event tbl_TrainingseinheitRowDeleting As tbl_TrainingseinheitRowChangeEventHandler
        
        Public Event tbl_TrainingseinheitRowDeleted As tbl_TrainingseinheitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_TrainingseinheitRow(ByVal row As tbl_TrainingseinheitRow) 
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_TrainingseinheitRow(ByVal parenttbl_TageRowByFK_tbl_Tage_tbl_Einheit As tbl_TageRow, ByVal Name As String, ByVal Bemerkung As String, ByVal Startzeit As Date, ByVal Pos As Short, ByVal Übungsart As String) As tbl_TrainingseinheitRow
            Dim rowtbl_TrainingseinheitRow As tbl_TrainingseinheitRow = CType(Me.NewRow,tbl_TrainingseinheitRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Name, Bemerkung, Startzeit, Pos, Übungsart}
            If (Not (parenttbl_TageRowByFK_tbl_Tage_tbl_Einheit) Is Nothing) Then
                columnValuesArray(1) = parenttbl_TageRowByFK_tbl_Tage_tbl_Einheit(0)
            End If
            rowtbl_TrainingseinheitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_TrainingseinheitRow)
            Return rowtbl_TrainingseinheitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTrainingseinheit_ID(ByVal Trainingseinheit_ID As Integer) As tbl_TrainingseinheitRow
            Return CType(Me.Rows.Find(New Object() {Trainingseinheit_ID}),tbl_TrainingseinheitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_TrainingseinheitDataTable = CType(MyBase.Clone,tbl_TrainingseinheitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_TrainingseinheitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTrainingseinheit_ID = MyBase.Columns("Trainingseinheit_ID")
            Me.columnTag_ID = MyBase.Columns("Tag_ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnStartzeit = MyBase.Columns("Startzeit")
            Me.columnPos = MyBase.Columns("Pos")
            Me.columnÜbungsart = MyBase.Columns("Übungsart")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTrainingseinheit_ID = New Global.System.Data.DataColumn("Trainingseinheit_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrainingseinheit_ID)
            Me.columnTag_ID = New Global.System.Data.DataColumn("Tag_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag_ID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnStartzeit = New Global.System.Data.DataColumn("Startzeit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartzeit)
            Me.columnPos = New Global.System.Data.DataColumn("Pos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPos)
            Me.columnÜbungsart = New Global.System.Data.DataColumn("Übungsart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜbungsart)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTrainingseinheit_ID}, true))
            Me.columnTrainingseinheit_ID.AutoIncrement = true
            Me.columnTrainingseinheit_ID.AllowDBNull = false
            Me.columnTrainingseinheit_ID.Unique = true
            Me.columnName.DefaultValue = ""
            Me.columnBemerkung.DefaultValue = ""
            Me.columnStartzeit.DefaultValue = CType(columnStartzeit_defaultValue,Date)
            Me.columnPos.DefaultValue = CType(0,Short)
            Me.columnÜbungsart.DefaultValue = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_TrainingseinheitRow() As tbl_TrainingseinheitRow
            Return CType(Me.NewRow,tbl_TrainingseinheitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_TrainingseinheitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_TrainingseinheitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_TrainingseinheitRowChanged(Me, New tbl_TrainingseinheitRowChangeEvent(CType(e.Row,tbl_TrainingseinheitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_TrainingseinheitRowChanging(Me, New tbl_TrainingseinheitRowChangeEvent(CType(e.Row,tbl_TrainingseinheitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_TrainingseinheitRowDeleted(Me, New tbl_TrainingseinheitRowChangeEvent(CType(e.Row,tbl_TrainingseinheitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_TrainingseinheitRowDeleting(Me, New tbl_TrainingseinheitRowChangeEvent(CType(e.Row,tbl_TrainingseinheitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_TrainingseinheitRow(ByVal row As tbl_TrainingseinheitRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
