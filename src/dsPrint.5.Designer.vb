Option Strict Off
Option Explicit On

Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ÜbungenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Übungen"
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
        Public ReadOnly Property TE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property posColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÜbungsnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÜbungsname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÜbungsartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÜbungsart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÜbungseinheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÜbungseinheit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TE_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTE_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dauer_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDauer_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Leistung_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeistung_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_sollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_soll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Satz_SollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatz_Soll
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ÜbungenRow
            Get
                Return CType(Me.Rows(index),ÜbungenRow)
            End Get
        End Property
        
        Public Event ÜbungenRowChanging As ÜbungenRowChangeEventHandler
        
        Public Event ÜbungenRowChanged As ÜbungenRowChangeEventHandler
        
        Public Event ÜbungenRowDeleting As ÜbungenRowChangeEventHandler
        
        Public Event ÜbungenRowDeleted As ÜbungenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddÜbungenRow(ByVal row As ÜbungenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddÜbungenRow( _
                    ByVal parenttbl_TrainingseinheitRowBytbl_Trainingseinheit_Sonstige As tbl_TrainingseinheitRow,  _
                    ByVal pos As Single,  _
                    ByVal Übungsname As String,  _
                    ByVal Übungsart As String,  _
                    ByVal Übungseinheit As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal TE_Name As String,  _
                    ByVal Dauer_soll As String,  _
                    ByVal Leistung_soll As String,  _
                    ByVal WH_soll As String,  _
                    ByVal Satz_Soll As String,  _
                    ByVal Pause_soll As String) As ÜbungenRow
            Dim rowÜbungenRow As ÜbungenRow = CType(Me.NewRow,ÜbungenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, pos, Übungsname, Übungsart, Übungseinheit, Bemerkung, TE_Name, Dauer_soll, Leistung_soll, WH_soll, Satz_Soll, Pause_soll}
            If (Not (parenttbl_TrainingseinheitRowBytbl_Trainingseinheit_Sonstige) Is Nothing) Then
                columnValuesArray(1) = parenttbl_TrainingseinheitRowBytbl_Trainingseinheit_Sonstige(0)
            End If
            rowÜbungenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowÜbungenRow)
            Return rowÜbungenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ÜbungenRow
            Return CType(Me.Rows.Find(New Object() {ID}),ÜbungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ÜbungenDataTable = CType(MyBase.Clone,ÜbungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ÜbungenDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTE_ID = MyBase.Columns("TE_ID")
            Me.columnpos = MyBase.Columns("pos")
            Me.columnÜbungsname = MyBase.Columns("Übungsname")
            Me.columnÜbungsart = MyBase.Columns("Übungsart")
            Me.columnÜbungseinheit = MyBase.Columns("Übungseinheit")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnTE_Name = MyBase.Columns("TE_Name")
            Me.columnDauer_soll = MyBase.Columns("Dauer_soll")
            Me.columnLeistung_soll = MyBase.Columns("Leistung_soll")
            Me.columnWH_soll = MyBase.Columns("WH_soll")
            Me.columnSatz_Soll = MyBase.Columns("Satz_Soll")
            Me.columnPause_soll = MyBase.Columns("Pause_soll")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTE_ID = New Global.System.Data.DataColumn("TE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTE_ID)
            Me.columnpos = New Global.System.Data.DataColumn("pos", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpos)
            Me.columnÜbungsname = New Global.System.Data.DataColumn("Übungsname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜbungsname)
            Me.columnÜbungsart = New Global.System.Data.DataColumn("Übungsart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜbungsart)
            Me.columnÜbungseinheit = New Global.System.Data.DataColumn("Übungseinheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜbungseinheit)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnTE_Name = New Global.System.Data.DataColumn("TE_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTE_Name)
            Me.columnDauer_soll = New Global.System.Data.DataColumn("Dauer_soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDauer_soll)
            Me.columnLeistung_soll = New Global.System.Data.DataColumn("Leistung_soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeistung_soll)
            Me.columnWH_soll = New Global.System.Data.DataColumn("WH_soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_soll)
            Me.columnSatz_Soll = New Global.System.Data.DataColumn("Satz_Soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatz_Soll)
            Me.columnPause_soll = New Global.System.Data.DataColumn("Pause_soll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPause_soll)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SonstigeKey1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnpos.DefaultValue = CType(0,Single)
            Me.columnÜbungsname.DefaultValue = CType("",String)
            Me.columnÜbungsart.DefaultValue = CType("",String)
            Me.columnÜbungseinheit.DefaultValue = CType("",String)
            Me.columnBemerkung.DefaultValue = CType("",String)
            Me.columnTE_Name.DefaultValue = CType("",String)
            Me.columnDauer_soll.DefaultValue = CType("",String)
            Me.columnLeistung_soll.DefaultValue = CType("",String)
            Me.columnWH_soll.DefaultValue = CType("",String)
            Me.columnSatz_Soll.DefaultValue = CType("",String)
            Me.columnPause_soll.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewÜbungenRow() As ÜbungenRow
            Return CType(Me.NewRow,ÜbungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ÜbungenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ÜbungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ÜbungenRowChanged(Me, New ÜbungenRowChangeEvent(CType(e.Row,ÜbungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ÜbungenRowChanging(Me, New ÜbungenRowChangeEvent(CType(e.Row,ÜbungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ÜbungenRowDeleted(Me, New ÜbungenRowChangeEvent(CType(e.Row,ÜbungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ÜbungenRowDeleting(Me, New ÜbungenRowChangeEvent(CType(e.Row,ÜbungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveÜbungenRow(ByVal row As ÜbungenRow)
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
            attribute2.FixedValue = "ÜbungenDataTable"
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
        
        Private Sub ÜbungenDataTable_ÜbungenRowChanging(ByVal sender As Object, ByVal e As ÜbungenRowChangeEvent) Handles Me.ÜbungenRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_BemerkungDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Bemerkung"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BemerkungRow
            Get
                Return CType(Me.Rows(index),tbl_BemerkungRow)
            End Get
        End Property
        
        Public Event tbl_BemerkungRowChanging As tbl_BemerkungRowChangeEventHandler
        
        Public Event tbl_BemerkungRowChanged As tbl_BemerkungRowChangeEventHandler
        
        Public Event tbl_BemerkungRowDeleting As tbl_BemerkungRowChangeEventHandler
        
        Public Event tbl_BemerkungRowDeleted As tbl_BemerkungRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BemerkungRow(ByVal row As tbl_BemerkungRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_BemerkungRow(ByVal Bemerkung As String) As tbl_BemerkungRow
            Dim rowtbl_BemerkungRow As tbl_BemerkungRow = CType(Me.NewRow,tbl_BemerkungRow)
            Dim columnValuesArray() As Object = New Object() {Bemerkung}
            rowtbl_BemerkungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_BemerkungRow)
            Return rowtbl_BemerkungRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BemerkungDataTable = CType(MyBase.Clone,tbl_BemerkungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BemerkungDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnBemerkung.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_BemerkungRow() As tbl_BemerkungRow
            Return CType(Me.NewRow,tbl_BemerkungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BemerkungRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BemerkungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_BemerkungRowChanged(Me, New tbl_BemerkungRowChangeEvent(CType(e.Row,tbl_BemerkungRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_BemerkungRowChanging(Me, New tbl_BemerkungRowChangeEvent(CType(e.Row,tbl_BemerkungRow), e.Action))
        End Sub
        
    End Class
    
End Class
