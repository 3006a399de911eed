Option Strict Off
Option Explicit On

Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbl_Supplemente_istDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Supplemente_istRowDeleted(Me, New tbl_Supplemente_istRowChangeEvent(CType(e.Row,tbl_Supplemente_istRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Supplemente_istRowDeleting(Me, New tbl_Supplemente_istRowChangeEvent(CType(e.Row,tbl_Supplemente_istRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_Supplemente_istRow(ByVal row As tbl_Supplemente_istRow)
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
            attribute2.FixedValue = "tbl_Supplemente_istDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ZyklenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Zyklen As tbl_ZyklenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Zyklen = CType(Me.Table,tbl_ZyklenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zyklus_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Zyklen.Zyklus_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Zyklen.Zyklus_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zyklusname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Zyklen.ZyklusnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zyklusname' in table 'tbl_Zyklen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Zyklen.ZyklusnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gewicht() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Zyklen.GewichtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gewicht' in table 'tbl_Zyklen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Zyklen.GewichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Zyklen.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Zyklen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Zyklen.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZyklusnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Zyklen.ZyklusnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZyklusnameNull()
            Me(Me.tabletbl_Zyklen.ZyklusnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGewichtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Zyklen.GewichtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGewichtNull()
            Me(Me.tabletbl_Zyklen.GewichtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Zyklen.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Zyklen.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Gettbl_TageRows() As tbl_TageRow()
            If (Me.Table.ChildRelations("tbl_Tage_tbl_Zyklus") Is Nothing) Then
                Return New tbl_TageRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl_Tage_tbl_Zyklus")),tbl_TageRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_TageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Tage As tbl_TageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Tage = CType(Me.Table,tbl_TageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Tage.Tag_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Tage.Tag_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gewicht() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.GewichtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gewicht' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.GewichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.CPKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPK' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.CPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zyklus_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Tage.Zyklus_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Tage.Zyklus_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uhrzeit_d_Messung() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Uhrzeit_d_MessungColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uhrzeit_d_Messung' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Uhrzeit_d_MessungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruhepuls() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.RuhepulsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruhepuls' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.RuhepulsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nachtruhe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.NachtruheColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nachtruhe' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.NachtruheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feld1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Feld1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feld1' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Feld1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feld2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Feld2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feld2' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Feld2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feld3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Feld3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feld3' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Feld3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feld4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Feld4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feld4' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Feld4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feld5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Feld5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feld5' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Feld5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entspannung() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.EntspannungColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entspannung' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.EntspannungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allgemeine_Verfassung() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Allgemeine_VerfassungColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allgemeine_Verfassung' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Allgemeine_VerfassungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schlafqualität() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.SchlafqualitätColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schlafqualität' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.SchlafqualitätColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tagessollzustand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.TagessollzustandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tagessollzustand' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.TagessollzustandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung_Supplement() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.Bemerkung_SupplementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung_Supplement' in table 'tbl_Tage' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.Bemerkung_SupplementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Körperfett() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tage.KörperfettColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Körperfett' in table 'tbl_Tage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tage.KörperfettColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_ZyklenRow() As tbl_ZyklenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl_Tage_tbl_Zyklus")),tbl_ZyklenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl_Tage_tbl_Zyklus"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tabletbl_Tage.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGewichtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.GewichtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGewichtNull()
            Me(Me.tabletbl_Tage.GewichtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPKNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.CPKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPKNull()
            Me(Me.tabletbl_Tage.CPKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tabletbl_Tage.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUhrzeit_d_MessungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Uhrzeit_d_MessungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUhrzeit_d_MessungNull()
            Me(Me.tabletbl_Tage.Uhrzeit_d_MessungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuhepulsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.RuhepulsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuhepulsNull()
            Me(Me.tabletbl_Tage.RuhepulsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Tage.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNachtruheNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.NachtruheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNachtruheNull()
            Me(Me.tabletbl_Tage.NachtruheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeld1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Feld1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeld1Null()
            Me(Me.tabletbl_Tage.Feld1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeld2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Feld2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeld2Null()
            Me(Me.tabletbl_Tage.Feld2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeld3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Feld3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeld3Null()
            Me(Me.tabletbl_Tage.Feld3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeld4Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Feld4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeld4Null()
            Me(Me.tabletbl_Tage.Feld4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeld5Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Feld5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeld5Null()
            Me(Me.tabletbl_Tage.Feld5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntspannungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.EntspannungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntspannungNull()
            Me(Me.tabletbl_Tage.EntspannungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllgemeine_VerfassungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Allgemeine_VerfassungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllgemeine_VerfassungNull()
            Me(Me.tabletbl_Tage.Allgemeine_VerfassungColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
