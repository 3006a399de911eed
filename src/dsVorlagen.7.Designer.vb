Partial Public Class dsVorlagen
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ÜbungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableÜbungen As ÜbungenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableÜbungen = CType(Me.Table,ÜbungenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungs_ID() As Integer
            Get
                Return CType(Me(Me.tableÜbungen.Übungs_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableÜbungen.Übungs_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.ÜbungsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsname' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.ÜbungsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Art' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsnameNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.ÜbungsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsnameNull()
            Me(Me.tableÜbungen.ÜbungsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableÜbungen.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableÜbungen.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EinheitenRow
        Inherits Global.System.Data.DataRow
        
        Private tableEinheiten As EinheitenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEinheiten = CType(Me.Table,EinheitenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit_ID() As Integer
            Get
                Return CType(Me(Me.tableEinheiten.Einheit_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEinheiten.Einheit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableEinheiten.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'Einheiten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEinheiten.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableEinheiten.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableEinheiten.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TrainingseinheitenRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingseinheiten As TrainingseinheitenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingseinheiten = CType(Me.Table,TrainingseinheitenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheits_ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingseinheiten.Einheits_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingseinheiten.Einheits_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingseinheiten.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Trainingseinheiten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingseinheiten.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingseinheiten.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'Trainingseinheiten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingseinheiten.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingseinheiten.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'Trainingseinheiten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingseinheiten.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTrainingseinheiten.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableTrainingseinheiten.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableTrainingseinheiten.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableTrainingseinheiten.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tableTrainingseinheiten.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tableTrainingseinheiten.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTE_ÜbungenRows() As TE_ÜbungenRow()
            If (Me.Table.ChildRelations("Trainingseinheiten_TE_Übungen") Is Nothing) Then
                Return New TE_ÜbungenRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Trainingseinheiten_TE_Übungen")),TE_ÜbungenRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TE_ÜbungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableTE_Übungen As TE_ÜbungenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTE_Übungen = CType(Me.Table,TE_ÜbungenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_Übungs_ID() As Integer
            Get
                Return CType(Me(Me.tableTE_Übungen.TE_Übungs_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTE_Übungen.TE_Übungs_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableTE_Übungen.ÜbungsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsname' in table 'TE_Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTE_Übungen.ÜbungsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungsart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTE_Übungen.ÜbungsartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsart' in table 'TE_Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTE_Übungen.ÜbungsartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTE_Übungen.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'TE_Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTE_Übungen.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTE_Übungen.TE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TE_ID' in table 'TE_Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTE_Übungen.TE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTE_Übungen.PosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pos' in table 'TE_Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTE_Übungen.PosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingseinheitenRow() As TrainingseinheitenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Trainingseinheiten_TE_Übungen")),TrainingseinheitenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Trainingseinheiten_TE_Übungen"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsnameNull() As Boolean
            Return Me.IsNull(Me.tableTE_Übungen.ÜbungsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsnameNull()
            Me(Me.tableTE_Übungen.ÜbungsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsartNull() As Boolean
            Return Me.IsNull(Me.tableTE_Übungen.ÜbungsartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsartNull()
            Me(Me.tableTE_Übungen.ÜbungsartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableTE_Übungen.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableTE_Übungen.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTE_IDNull() As Boolean
            Return Me.IsNull(Me.tableTE_Übungen.TE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTE_IDNull()
            Me(Me.tableTE_Übungen.TE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosNull() As Boolean
            Return Me.IsNull(Me.tableTE_Übungen.PosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosNull()
            Me(Me.tableTE_Übungen.PosColumn) = Global.System.Convert.DBNull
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
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableKraft.IDColumn),String)
            End Get
            Set
                Me(Me.tableKraft.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wh() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.WhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wh' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.WhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anzahl() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.AnzahlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anzahl' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.AnzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause() As String
            Get
                Try 
                    Return CType(Me(Me.tableKraft.PauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pause' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.PauseColumn) = value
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
        Public Property Übungs_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKraft.Übungs_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungs_ID' in table 'Kraft' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKraft.Übungs_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWhNull() As Boolean
            Return Me.IsNull(Me.tableKraft.WhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWhNull()
            Me(Me.tableKraft.WhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnzahlNull() As Boolean
            Return Me.IsNull(Me.tableKraft.AnzahlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnzahlNull()
            Me(Me.tableKraft.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPauseNull() As Boolean
            Return Me.IsNull(Me.tableKraft.PauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPauseNull()
            Me(Me.tableKraft.PauseColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        Public Function IsÜbungs_IDNull() As Boolean
            Return Me.IsNull(Me.tableKraft.Übungs_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungs_IDNull()
            Me(Me.tableKraft.Übungs_IDColumn) = Global.System.Convert.DBNull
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
        Public Property Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung() As String
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.LeistungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.LeistungColumn) = value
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
        Public Property Übungs_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAusdauer.Übungs_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungs_ID' in table 'Ausdauer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAusdauer.Übungs_IDColumn) = value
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
        Public Function IsDauerNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauerNull()
            Me(Me.tableAusdauer.DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeistungNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.LeistungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeistungNull()
            Me(Me.tableAusdauer.LeistungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableAusdauer.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungs_IDNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.Übungs_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungs_IDNull()
            Me(Me.tableAusdauer.Übungs_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableAusdauer.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableAusdauer.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SonstigeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSonstige As SonstigeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSonstige = CType(Me.Table,SonstigeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSonstige.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSonstige.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableSonstige.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'Sonstige' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonstige.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSonstige.DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer' in table 'Sonstige' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonstige.DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungs_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSonstige.Übungs_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungs_ID' in table 'Sonstige' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonstige.Übungs_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableSonstige.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableSonstige.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDauerNull() As Boolean
            Return Me.IsNull(Me.tableSonstige.DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauerNull()
            Me(Me.tableSonstige.DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungs_IDNull() As Boolean
            Return Me.IsNull(Me.tableSonstige.Übungs_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungs_IDNull()
            Me(Me.tableSonstige.Übungs_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ÜbungsArtRow
        Inherits Global.System.Data.DataRow
        
        Private tableÜbungsArt As ÜbungsArtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableÜbungsArt = CType(Me.Table,ÜbungsArtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableÜbungsArt.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableÜbungsArt.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungsArt.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Art' in table 'ÜbungsArt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungsArt.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableÜbungsArt.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableÜbungsArt.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ÜbungsKatRow
        Inherits Global.System.Data.DataRow
        
        Private tableÜbungsKat As ÜbungsKatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableÜbungsKat = CType(Me.Table,ÜbungsKatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_ID() As Short
            Get
                Return CType(Me(Me.tableÜbungsKat.Kategorie_IDColumn),Short)
            End Get
            Set
                Me(Me.tableÜbungsKat.Kategorie_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungsKat.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'ÜbungsKat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungsKat.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tableÜbungsKat.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tableÜbungsKat.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SupplementeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSupplemente As SupplementeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSupplemente = CType(Me.Table,SupplementeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplement_ID() As Integer
            Get
                Return CType(Me(Me.tableSupplemente.Supplement_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSupplemente.Supplement_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Produktname() As String
            Get
                Try 
                    Return CType(Me(Me.tableSupplemente.ProduktnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produktname' in table 'Supplemente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSupplemente.ProduktnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableSupplemente.EinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit' in table 'Supplemente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSupplemente.EinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduktnameNull() As Boolean
            Return Me.IsNull(Me.tableSupplemente.ProduktnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduktnameNull()
            Me(Me.tableSupplemente.ProduktnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinheitNull() As Boolean
            Return Me.IsNull(Me.tableSupplemente.EinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinheitNull()
            Me(Me.tableSupplemente.EinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ErnährungsKatRow
        Inherits Global.System.Data.DataRow
        
        Private tableErnährungsKat As ErnährungsKatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableErnährungsKat = CType(Me.Table,ErnährungsKatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_ID() As Short
            Get
                Return CType(Me(Me.tableErnährungsKat.Kategorie_IDColumn),Short)
            End Get
            Set
                Me(Me.tableErnährungsKat.Kategorie_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableErnährungsKat.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'ErnährungsKat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableErnährungsKat.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tableErnährungsKat.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tableErnährungsKat.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TagesKatRow
        Inherits Global.System.Data.DataRow
        
        Private tableTagesKat As TagesKatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTagesKat = CType(Me.Table,TagesKatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_ID() As Short
            Get
                Return CType(Me(Me.tableTagesKat.Kategorie_IDColumn),Short)
            End Get
            Set
                Me(Me.tableTagesKat.Kategorie_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTagesKat.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'TagesKat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTagesKat.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tableTagesKat.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tableTagesKat.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TEKatRow
        Inherits Global.System.Data.DataRow
        
        Private tableTEKat As TEKatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTEKat = CType(Me.Table,TEKatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie_ID() As Short
            Get
                Return CType(Me(Me.tableTEKat.Kategorie_IDColumn),Short)
            End Get
            Set
                Me(Me.tableTEKat.Kategorie_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEKat.KategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorie' in table 'TEKat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEKat.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorieNull() As Boolean
            Return Me.IsNull(Me.tableTEKat.KategorieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorieNull()
            Me(Me.tableTEKat.KategorieColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TageszustandRow
        Inherits Global.System.Data.DataRow
        
        Private tableTageszustand As TageszustandDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTageszustand = CType(Me.Table,TageszustandDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tagessollzustand() As String
            Get
                Try 
                    Return CType(Me(Me.tableTageszustand.TagessollzustandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tagessollzustand' in table 'Tageszustand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTageszustand.TagessollzustandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tageszustand_ID() As Integer
            Get
                Return CType(Me(Me.tableTageszustand.Tageszustand_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTageszustand.Tageszustand_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagessollzustandNull() As Boolean
            Return Me.IsNull(Me.tableTageszustand.TagessollzustandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagessollzustandNull()
            Me(Me.tableTageszustand.TagessollzustandColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ÜbungenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ÜbungenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ÜbungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As ÜbungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EinheitenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EinheitenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EinheitenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As EinheitenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TrainingseinheitenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TrainingseinheitenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TrainingseinheitenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As TrainingseinheitenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TE_ÜbungenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TE_ÜbungenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TE_ÜbungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As TE_ÜbungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KraftRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KraftRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KraftRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As KraftRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AusdauerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AusdauerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AusdauerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As AusdauerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SonstigeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SonstigeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SonstigeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As SonstigeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ÜbungsArtRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ÜbungsArtRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ÜbungsArtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As ÜbungsArtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ÜbungsKatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ÜbungsKatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ÜbungsKatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As ÜbungsKatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SupplementeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SupplementeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SupplementeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As SupplementeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ErnährungsKatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ErnährungsKatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ErnährungsKatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As ErnährungsKatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TagesKatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TagesKatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TagesKatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As TagesKatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TEKatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TEKatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TEKatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As TEKatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TageszustandRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TageszustandRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TageszustandRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As TageszustandRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub ÜbungenRowChangeEventHandler(ByVal sender As Object, ByVal e As ÜbungenRowChangeEvent)
    
    Public Delegate Sub EinheitenRowChangeEventHandler(ByVal sender As Object, ByVal e As EinheitenRowChangeEvent)
    
    Public Delegate Sub TrainingseinheitenRowChangeEventHandler(ByVal sender As Object, ByVal e As TrainingseinheitenRowChangeEvent)
    
    Public Delegate Sub TE_ÜbungenRowChangeEventHandler(ByVal sender As Object, ByVal e As TE_ÜbungenRowChangeEvent)
    
    Public Delegate Sub KraftRowChangeEventHandler(ByVal sender As Object, ByVal e As KraftRowChangeEvent)
    
    Public Delegate Sub AusdauerRowChangeEventHandler(ByVal sender As Object, ByVal e As AusdauerRowChangeEvent)
    
    Public Delegate Sub SonstigeRowChangeEventHandler(ByVal sender As Object, ByVal e As SonstigeRowChangeEvent)
    
    Public Delegate Sub ÜbungsArtRowChangeEventHandler(ByVal sender As Object, ByVal e As ÜbungsArtRowChangeEvent)
    
    Public Delegate Sub ÜbungsKatRowChangeEventHandler(ByVal sender As Object, ByVal e As ÜbungsKatRowChangeEvent)
    
    Public Delegate Sub SupplementeRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplementeRowChangeEvent)
    
    Public Delegate Sub ErnährungsKatRowChangeEventHandler(ByVal sender As Object, ByVal e As ErnährungsKatRowChangeEvent)
    
    Public Delegate Sub TagesKatRowChangeEventHandler(ByVal sender As Object, ByVal e As TagesKatRowChangeEvent)
    
    Public Delegate Sub TEKatRowChangeEventHandler(ByVal sender As Object, ByVal e As TEKatRowChangeEvent)
    
    Public Delegate Sub TageszustandRowChangeEventHandler(ByVal sender As Object, ByVal e As TageszustandRowChangeEvent)
    
End Class
