Option Strict Off
Option Explicit On

Partial Public Class dsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ErnährungRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKohlenhydrate_g_istNull()
            Me(Me.tabletbl_Ernährung.Kohlenhydrate_g_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnährung_kcal_istNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Ernährung_kcal_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnährung_kcal_istNull()
            Me(Me.tabletbl_Ernährung.Ernährung_kcal_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntensitätNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.IntensitätColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntensitätNull()
            Me(Me.tabletbl_Ernährung.IntensitätColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorie_istNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Kategorie_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorie_istNull()
            Me(Me.tabletbl_Ernährung.Kategorie_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Ernährung.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGewichtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.GewichtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGewichtNull()
            Me(Me.tabletbl_Ernährung.GewichtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweiß_g_kg_istNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Eiweiß_g_kg_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweiß_g_kg_istNull()
            Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEiweiß_g_kg_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Eiweiß_g_kg_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEiweiß_g_kg_sollNull()
            Me(Me.tabletbl_Ernährung.Eiweiß_g_kg_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnährung_kJ_sollNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Ernährung_kJ_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnährung_kJ_sollNull()
            Me(Me.tabletbl_Ernährung.Ernährung_kJ_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErnährung_kJ_istNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Ernährung.Ernährung_kJ_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErnährung_kJ_istNull()
            Me(Me.tabletbl_Ernährung.Ernährung_kJ_istColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KraftRow
        Inherits Global.System.Data.DataRow
        
        Private tableKraft As KraftDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKraft = CType(Me.Table,KraftDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableKraft.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKraft.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Art' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKraft.TE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TE_ID' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.TE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.ÜbungsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsname' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.ÜbungsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pos() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKraft.posColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pos' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.posColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Leistung_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung_soll' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Leistung_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Leistung_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung_ist' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Leistung_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wh_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Wh_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wh_soll' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Wh_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wh_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Wh_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wh_ist' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Wh_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Satz_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Satz_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satz_ist' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Satz_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Satz_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Satz_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satz_soll' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Satz_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Pause_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pause_ist' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Pause_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Pause_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pause_soll' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Pause_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableKraft.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableKraft.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableKraft.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableKraft.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTE_IDNull() As Boolean
            Return Me.IsNull(Me.tableKraft.TE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTE_IDNull()
            Me(Me.tableKraft.TE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsnameNull() As Boolean
            Return Me.IsNull(Me.tableKraft.ÜbungsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsnameNull()
            Me(Me.tableKraft.ÜbungsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableKraft.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableKraft.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposNull() As Boolean
            Return Me.IsNull(Me.tableKraft.posColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposNull()
            Me(Me.tableKraft.posColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeistung_sollNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Leistung_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeistung_sollNull()
            Me(Me.tableKraft.Leistung_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeistung_istNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Leistung_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeistung_istNull()
            Me(Me.tableKraft.Leistung_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWh_sollNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Wh_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWh_sollNull()
            Me(Me.tableKraft.Wh_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWh_istNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Wh_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWh_istNull()
            Me(Me.tableKraft.Wh_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatz_istNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Satz_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatz_istNull()
            Me(Me.tableKraft.Satz_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatz_sollNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Satz_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatz_sollNull()
            Me(Me.tableKraft.Satz_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPause_istNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Pause_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPause_istNull()
            Me(Me.tableKraft.Pause_istColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPause_sollNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Pause_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPause_sollNull()
            Me(Me.tableKraft.Pause_sollColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AusdauerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAusdauer As AusdauerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAusdauer = CType(Me.Table,AusdauerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAusdauer.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAusdauer.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Art' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.TE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TE_ID' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.TE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.ÜbungsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsname' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.ÜbungsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pos() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.posColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pos' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.posColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dauer_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.Dauer_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer_soll' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.Dauer_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dauer_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.Dauer_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer_ist' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.Dauer_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.Leistung_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung_soll' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.Leistung_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung_ist() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.Leistung_istColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung_ist' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.Leistung_istColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableAusdauer.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTE_IDNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.TE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTE_IDNull()
            Me(Me.tableAusdauer.TE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableAusdauer.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsnameNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.ÜbungsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsnameNull()
            Me(Me.tableAusdauer.ÜbungsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableAusdauer.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.posColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposNull()
            Me(Me.tableAusdauer.posColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDauer_sollNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.Dauer_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauer_sollNull()
            Me(Me.tableAusdauer.Dauer_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDauer_istNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.Dauer_istColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauer_istNull()
            Me(Me.tableAusdauer.Dauer_istColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
