Option Strict Off
Option Explicit On

Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_BemerkungDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_BemerkungRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_BemerkungRowDeleted(Me, New tbl_BemerkungRowChangeEvent(CType(e.Row,tbl_BemerkungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_BemerkungRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_BemerkungRowDeleting(Me, New tbl_BemerkungRowChangeEvent(CType(e.Row,tbl_BemerkungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_BemerkungRow(ByVal row As tbl_BemerkungRow)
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
            attribute2.FixedValue = "tbl_BemerkungDataTable"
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
    Public Class tbl_UebersichtsjournalRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Uebersichtsjournal As tbl_UebersichtsjournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Uebersichtsjournal = CType(Me.Table,tbl_UebersichtsjournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageskategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TageskategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tageskategorie' in table 'tbl_Uebersichtsjournal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TageskategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gewicht() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.GewichtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gewicht' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.GewichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPK() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.CPKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPK' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.CPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruhepuls() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.RuhepulsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruhepuls' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.RuhepulsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trainingseinheiten() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TrainingseinheitenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trainingseinheiten' in table 'tbl_Uebersichtsjournal' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TrainingseinheitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernaehrung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.ErnaehrungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernaehrung' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.ErnaehrungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tagesbemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TagesbemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tagesbemerkung' in table 'tbl_Uebersichtsjournal' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TagesbemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schlafqualitaet() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.SchlafqualitaetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schlafqualitaet' in table 'tbl_Uebersichtsjournal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.SchlafqualitaetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erholung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.ErholungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Erholung' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.ErholungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllgemeineVerfassung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.AllgemeineVerfassungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllgemeineVerfassung' in table 'tbl_Uebersichtsjournal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.AllgemeineVerfassungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schlafdauer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.SchlafdauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schlafdauer' in table 'tbl_Uebersichtsjournal' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.SchlafdauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageskalorien() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TageskalorienColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tageskalorien' in table 'tbl_Uebersichtsjournal' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TageskalorienColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.EiweißColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.EiweißColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kohlehydrate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.KohlehydrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kohlehydrate' in table 'tbl_Uebersichtsjournal' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.KohlehydrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fett() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.FettColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fett' in table 'tbl_Uebersichtsjournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.FettColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Körperfett() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.KörperfettColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Körperfett' in table 'tbl_Uebersichtsjournal' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.KörperfettColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tagessollzustand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uebersichtsjournal.TagessollzustandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tagessollzustand' in table 'tbl_Uebersichtsjournal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uebersichtsjournal.TagessollzustandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tabletbl_Uebersichtsjournal.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageskategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TageskategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageskategorieNull()
            Me(Me.tabletbl_Uebersichtsjournal.TageskategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGewichtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.GewichtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGewichtNull()
            Me(Me.tabletbl_Uebersichtsjournal.GewichtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPKNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.CPKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPKNull()
            Me(Me.tabletbl_Uebersichtsjournal.CPKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuhepulsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.RuhepulsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuhepulsNull()
            Me(Me.tabletbl_Uebersichtsjournal.RuhepulsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrainingseinheitenNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TrainingseinheitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrainingseinheitenNull()
            Me(Me.tabletbl_Uebersichtsjournal.TrainingseinheitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnaehrungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.ErnaehrungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnaehrungNull()
            Me(Me.tabletbl_Uebersichtsjournal.ErnaehrungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagesbemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TagesbemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagesbemerkungNull()
            Me(Me.tabletbl_Uebersichtsjournal.TagesbemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchlafqualitaetNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.SchlafqualitaetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchlafqualitaetNull()
            Me(Me.tabletbl_Uebersichtsjournal.SchlafqualitaetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErholungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.ErholungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErholungNull()
            Me(Me.tabletbl_Uebersichtsjournal.ErholungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllgemeineVerfassungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.AllgemeineVerfassungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllgemeineVerfassungNull()
            Me(Me.tabletbl_Uebersichtsjournal.AllgemeineVerfassungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Uebersichtsjournal.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchlafdauerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.SchlafdauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchlafdauerNull()
            Me(Me.tabletbl_Uebersichtsjournal.SchlafdauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageskalorienNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TageskalorienColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageskalorienNull()
            Me(Me.tabletbl_Uebersichtsjournal.TageskalorienColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweißNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.EiweißColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweißNull()
            Me(Me.tabletbl_Uebersichtsjournal.EiweißColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKohlehydrateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.KohlehydrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKohlehydrateNull()
            Me(Me.tabletbl_Uebersichtsjournal.KohlehydrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFettNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.FettColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFettNull()
            Me(Me.tabletbl_Uebersichtsjournal.FettColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKörperfettNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.KörperfettColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKörperfettNull()
            Me(Me.tabletbl_Uebersichtsjournal.KörperfettColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagessollzustandNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uebersichtsjournal.TagessollzustandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagessollzustandNull()
            Me(Me.tabletbl_Uebersichtsjournal.TagessollzustandColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_PeridodenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Peridoden As tbl_PeridodenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Peridoden = CType(Me.Table,tbl_PeridodenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Periode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Peridoden.PeriodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Periode' in table 'tbl_Peridoden' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Peridoden.PeriodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vonbis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Peridoden.vonbisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vonbis' in table 'tbl_Peridoden' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Peridoden.vonbisColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
