Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_PeridodenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Peridoden.DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer' in table 'tbl_Peridoden' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Peridoden.DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Peridoden.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Peridoden' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Peridoden.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Peridoden.PeriodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodeNull()
            Me(Me.tabletbl_Peridoden.PeriodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvonbisNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Peridoden.vonbisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvonbisNull()
            Me(Me.tabletbl_Peridoden.vonbisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDauerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Peridoden.DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauerNull()
            Me(Me.tabletbl_Peridoden.DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Peridoden.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Peridoden.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_WochenplanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Wochenplan As tbl_WochenplanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Wochenplan = CType(Me.Table,tbl_WochenplanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Wochenplan.DatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'tbl_Wochenplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Wochenplan.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageskategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Wochenplan.TageskategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tageskategorie' in table 'tbl_Wochenplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Wochenplan.TageskategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageszustand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Wochenplan.TageszustandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tageszustand' in table 'tbl_Wochenplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Wochenplan.TageszustandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trainingskat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Wochenplan.TrainingskatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trainingskat' in table 'tbl_Wochenplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Wochenplan.TrainingskatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernährungskategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Wochenplan.ErnährungskategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernährungskategorie' in table 'tbl_Wochenplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Wochenplan.ErnährungskategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Wochenplan.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tabletbl_Wochenplan.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageskategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Wochenplan.TageskategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageskategorieNull()
            Me(Me.tabletbl_Wochenplan.TageskategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageszustandNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Wochenplan.TageszustandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageszustandNull()
            Me(Me.tabletbl_Wochenplan.TageszustandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrainingskatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Wochenplan.TrainingskatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrainingskatNull()
            Me(Me.tabletbl_Wochenplan.TrainingskatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnährungskategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Wochenplan.ErnährungskategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnährungskategorieNull()
            Me(Me.tabletbl_Wochenplan.ErnährungskategorieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ErnähungsplanRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Ernähungsplan As tbl_ErnähungsplanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Ernähungsplan = CType(Me.Table,tbl_ErnähungsplanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageskategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.TageskategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tageskategorie' in table 'tbl_Ernähungsplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.TageskategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernaeherungskategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.ErnaeherungskategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernaeherungskategorie' in table 'tbl_Ernähungsplan' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.ErnaeherungskategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ernaehrung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.ErnaehrungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ernaehrung' in table 'tbl_Ernähungsplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.ErnaehrungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fett_in_g() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Fett_in_gColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fett_in_g' in table 'tbl_Ernähungsplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Fett_in_gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fett_in_kcal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Fett_in_kcalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fett_in_kcal' in table 'tbl_Ernähungsplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Fett_in_kcalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß_in_g_KG() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_g_KGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß_in_g_KG' in table 'tbl_Ernähungsplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_g_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß_in_g() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_gColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß_in_g' in table 'tbl_Ernähungsplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eiweiß_in_kcal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_kcalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eiweiß_in_kcal' in table 'tbl_Ernähungsplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_kcalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kohlenhydrate_in_g() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_gColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kohlenhydrate_in_g' in table 'tbl_Ernähungsplan' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kohlenhydrate_in_kcal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_kcalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kohlenhydrate_in_kcal' in table 'tbl_Ernähungsplan' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_kcalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.TagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag' in table 'tbl_Ernähungsplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplemente() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.SupplementeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplemente' in table 'tbl_Ernähungsplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.SupplementeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Ernähungsplan.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Ernähungsplan' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Ernähungsplan.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageskategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.TageskategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageskategorieNull()
            Me(Me.tabletbl_Ernähungsplan.TageskategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnaeherungskategorieNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.ErnaeherungskategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnaeherungskategorieNull()
            Me(Me.tabletbl_Ernähungsplan.ErnaeherungskategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnaehrungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.ErnaehrungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnaehrungNull()
            Me(Me.tabletbl_Ernähungsplan.ErnaehrungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFett_in_gNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Fett_in_gColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFett_in_gNull()
            Me(Me.tabletbl_Ernähungsplan.Fett_in_gColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFett_in_kcalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Fett_in_kcalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFett_in_kcalNull()
            Me(Me.tabletbl_Ernähungsplan.Fett_in_kcalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweiß_in_g_KGNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Eiweiß_in_g_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweiß_in_g_KGNull()
            Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_g_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweiß_in_gNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Eiweiß_in_gColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweiß_in_gNull()
            Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_gColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweiß_in_kcalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Eiweiß_in_kcalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweiß_in_kcalNull()
            Me(Me.tabletbl_Ernähungsplan.Eiweiß_in_kcalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKohlenhydrate_in_gNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_gColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKohlenhydrate_in_gNull()
            Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_gColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKohlenhydrate_in_kcalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_kcalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKohlenhydrate_in_kcalNull()
            Me(Me.tabletbl_Ernähungsplan.Kohlenhydrate_in_kcalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tabletbl_Ernähungsplan.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplementeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.SupplementeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplementeNull()
            Me(Me.tabletbl_Ernähungsplan.SupplementeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernähungsplan.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Ernähungsplan.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_TrainingseinheitRow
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
        
    End Class
    
End Class
