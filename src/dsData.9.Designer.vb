Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_TageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchlafqualitätNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.SchlafqualitätColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchlafqualitätNull()
            Me(Me.tabletbl_Tage.SchlafqualitätColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagessollzustandNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.TagessollzustandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagessollzustandNull()
            Me(Me.tabletbl_Tage.TagessollzustandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkung_SupplementNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.Bemerkung_SupplementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkung_SupplementNull()
            Me(Me.tabletbl_Tage.Bemerkung_SupplementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKörperfettNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Tage.KörperfettColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKörperfettNull()
            Me(Me.tabletbl_Tage.KörperfettColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Gettbl_TrainingseinheitRows() As tbl_TrainingseinheitRow()
            If (Me.Table.ChildRelations("FK_tbl_Tage_tbl_Einheit") Is Nothing) Then
                Return New tbl_TrainingseinheitRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbl_Tage_tbl_Einheit")),tbl_TrainingseinheitRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_TrainingseinheitRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Trainingseinheit As tbl_TrainingseinheitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Trainingseinheit = CType(Me.Table,tbl_TrainingseinheitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trainingseinheit_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.Trainingseinheit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.Tag_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag_ID' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.Tag_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startzeit() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.StartzeitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startzeit' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.StartzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.PosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.PosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsart() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Trainingseinheit.ÜbungsartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsart' in table 'tbl_Trainingseinheit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Trainingseinheit.ÜbungsartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_TageRow() As tbl_TageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbl_Tage_tbl_Einheit")),tbl_TageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbl_Tage_tbl_Einheit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTag_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.Tag_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTag_IDNull()
            Me(Me.tabletbl_Trainingseinheit.Tag_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tabletbl_Trainingseinheit.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Trainingseinheit.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartzeitNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.StartzeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartzeitNull()
            Me(Me.tabletbl_Trainingseinheit.StartzeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.PosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosNull()
            Me(Me.tabletbl_Trainingseinheit.PosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsartNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Trainingseinheit.ÜbungsartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsartNull()
            Me(Me.tabletbl_Trainingseinheit.ÜbungsartColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_SupplementeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Supplemente As tbl_SupplementeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Supplemente = CType(Me.Table,tbl_SupplementeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplement_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Supplemente.Supplement_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Supplemente.Supplement_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Produktname() As String
            Get
                If Me.IsProduktnameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletbl_Supplemente.ProduktnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl_Supplemente.ProduktnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Supplemente.MengeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menge' in table 'tbl_Supplemente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Supplemente.MengeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                If Me.IsEinheitNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletbl_Supplemente.EinheitColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl_Supplemente.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                If Me.IsBemerkungNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletbl_Supplemente.BemerkungColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl_Supplemente.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Supplemente.Tag_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag_ID' in table 'tbl_Supplemente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Supplemente.Tag_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduktnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Supplemente.ProduktnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduktnameNull()
            Me(Me.tabletbl_Supplemente.ProduktnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMengeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Supplemente.MengeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMengeNull()
            Me(Me.tabletbl_Supplemente.MengeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Supplemente.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tabletbl_Supplemente.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Supplemente.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Supplemente.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTag_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Supplemente.Tag_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTag_IDNull()
            Me(Me.tabletbl_Supplemente.Tag_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_ErnährungRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Ernährung As tbl_ErnährungDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Ernährung = CType(Me.Table,tbl_ErnährungDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährungs_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Ernährung.Ernährungs_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Ernährungs_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Kategorie_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie_soll' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Kategorie_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fett_g_soll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Fett_g_sollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fett_g_soll' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Fett_g_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kohlenhydrate_g_soll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_sollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kohlenhydrate_g_soll' in table 'tbl_Ernährung' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Tag_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag_ID' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Tag_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährung_kcal_soll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Ernährung_kcal_sollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernährung_kcal_soll' in table 'tbl_Ernährung' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Ernährung_kcal_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kohlenhydrate_g_ist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_istColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kohlenhydrate_g_ist' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährung_kcal_ist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Ernährung_kcal_istColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernährung_kcal_ist' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Ernährung_kcal_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Intensität() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.IntensitätColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intensität' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.IntensitätColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Kategorie_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie_ist' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Kategorie_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gewicht() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.GewichtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gewicht' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.GewichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß_g_kg_ist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_istColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß_g_kg_ist' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß_g_kg_soll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_sollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß_g_kg_soll' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährung_kJ_soll() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Ernährung_kJ_sollColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernährung_kJ_soll' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Ernährung_kJ_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährung_kJ_ist() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernährung.Ernährung_kJ_istColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernährung_kJ_ist' in table 'tbl_Ernährung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernährung.Ernährung_kJ_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorie_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Kategorie_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorie_sollNull()
            Me(Me.tabletbl_Ernährung.Kategorie_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFett_g_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Fett_g_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFett_g_sollNull()
            Me(Me.tabletbl_Ernährung.Fett_g_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKohlenhydrate_g_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Kohlenhydrate_g_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKohlenhydrate_g_sollNull()
            Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTag_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Tag_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTag_IDNull()
            Me(Me.tabletbl_Ernährung.Tag_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnährung_kcal_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Ernährung_kcal_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnährung_kcal_sollNull()
            Me(Me.tabletbl_Ernährung.Ernährung_kcal_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKohlenhydrate_g_istNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Kohlenhydrate_g_istColumn)
        End Function
        
    End Class
    
End Class
