Option Strict Off
Option Explicit On

Partial Public Class dsPrint
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub tbl_UebersichtsjournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UebersichtsjournalRowChangeEvent)
    
    Public Delegate Sub tbl_PeridodenRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PeridodenRowChangeEvent)
    
    Public Delegate Sub tbl_WochenplanRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_WochenplanRowChangeEvent)
    
    Public Delegate Sub tbl_ErnähungsplanRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_ErnähungsplanRowChangeEvent)
    
    Public Delegate Sub tbl_TrainingseinheitRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TrainingseinheitRowChangeEvent)
    
    Public Delegate Sub ÜbungenRowChangeEventHandler(ByVal sender As Object, ByVal e As ÜbungenRowChangeEvent)
    
    Public Delegate Sub tbl_BemerkungRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BemerkungRowChangeEvent)
    
    Public Class tbl_TagesplanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
    End Class
    
    Partial Public Class tbl_TrainingseinheitRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetÜbungenRows() As ÜbungenRow()
            If (Me.Table.ChildRelations("tbl_Trainingseinheit_Sonstige") Is Nothing) Then
                Return New ÜbungenRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl_Trainingseinheit_Sonstige")),ÜbungenRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ÜbungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableÜbungen As ÜbungenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableÜbungen = CType(Me.Table,ÜbungenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableÜbungen.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableÜbungen.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.TE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TE_ID' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.TE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pos() As Single
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.posColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pos' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.posColumn) = value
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
        Public Property Übungsart() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.ÜbungsartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungsart' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.ÜbungsartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Übungseinheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.ÜbungseinheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Übungseinheit' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.ÜbungseinheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TE_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.TE_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TE_Name' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.TE_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dauer_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.Dauer_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dauer_soll' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.Dauer_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leistung_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.Leistung_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistung_soll' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.Leistung_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.WH_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_soll' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.WH_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Satz_Soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.Satz_SollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satz_Soll' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.Satz_SollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause_soll() As String
            Get
                Try 
                    Return CType(Me(Me.tableÜbungen.Pause_sollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pause_soll' in table 'Übungen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableÜbungen.Pause_sollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbl_TrainingseinheitRow() As tbl_TrainingseinheitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbl_Trainingseinheit_Sonstige")),tbl_TrainingseinheitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbl_Trainingseinheit_Sonstige"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTE_IDNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.TE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTE_IDNull()
            Me(Me.tableÜbungen.TE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.posColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposNull()
            Me(Me.tableÜbungen.posColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsnameNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.ÜbungsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsnameNull()
            Me(Me.tableÜbungen.ÜbungsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungsartNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.ÜbungsartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungsartNull()
            Me(Me.tableÜbungen.ÜbungsartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÜbungseinheitNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.ÜbungseinheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÜbungseinheitNull()
            Me(Me.tableÜbungen.ÜbungseinheitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableÜbungen.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTE_NameNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.TE_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTE_NameNull()
            Me(Me.tableÜbungen.TE_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDauer_sollNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.Dauer_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDauer_sollNull()
            Me(Me.tableÜbungen.Dauer_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeistung_sollNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.Leistung_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeistung_sollNull()
            Me(Me.tableÜbungen.Leistung_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_sollNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.WH_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_sollNull()
            Me(Me.tableÜbungen.WH_sollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatz_SollNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.Satz_SollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatz_SollNull()
            Me(Me.tableÜbungen.Satz_SollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPause_sollNull() As Boolean
            Return Me.IsNull(Me.tableÜbungen.Pause_sollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPause_sollNull()
            Me(Me.tableÜbungen.Pause_sollColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_BemerkungRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Bemerkung As tbl_BemerkungDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Bemerkung = CType(Me.Table,tbl_BemerkungDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bemerkung.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemerkung' in table 'tbl_Bemerkung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bemerkung.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bemerkung.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tabletbl_Bemerkung.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_UebersichtsjournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_UebersichtsjournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_UebersichtsjournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_UebersichtsjournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_PeridodenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_PeridodenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_PeridodenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_PeridodenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_WochenplanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_WochenplanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_WochenplanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_WochenplanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ErnähungsplanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_ErnähungsplanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_ErnähungsplanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_ErnähungsplanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_TrainingseinheitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_TrainingseinheitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_TrainingseinheitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_TrainingseinheitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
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
        Public ReadOnly Property Row() As ÜbungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_BemerkungRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BemerkungRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BemerkungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BemerkungRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
