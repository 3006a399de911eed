Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucTraining
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check on disposing keeps a finalizer call from touching other managed objects, and
        ' components is Nothing when the designer registered no components, so both conditions are
        ' needed before disposing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on every path, including when disposing is False, so the
        ' control's own handle and resources are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblSollzustand As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung_Supplement As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSpeichernBemerk_Supp As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuerTrRainingszyklusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingszyklusLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorhandenenZyklusKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagLöschenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungLöschenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button

#Region "Variablen"
    'Aktuell gewählter Tag in der View
    Private old_Tag_ID As Integer
    'Referenz zur Anzeige von Datum und Zyklus
    Private strg_old As String
    'Aktuell gewählter Tag im Kalender
    Private act_Tag_ID As Integer

    ''' <summary>
    ''' This is a separate field from act_Tag_ID; writing either one leaves the other unchanged.
    ''' </summary>
    Private act_Tages_ID As Integer
    Private act_Zyklus_ID As Integer
    Private act_TE_ID As Integer
    Private act_Übungs_ID As Integer
    ''' <summary>
    ''' Int16 holds at most 32767, so assigning a larger Integer index here raises an
    ''' OverflowException while overflow checking is on.
    ''' </summary>
    Private act_ÜbungsIndex As Int16
    Private act_übungsart As String
    ''' <summary>
    ''' The same Int16 limit applies here: an Integer above 32767 cannot be stored without an
    ''' OverflowException.
    ''' </summary>
    Private act_TEIndex As Int16
    Private act_RTF_ID As Integer
    ''' <summary>
    ''' Decimal keeps a value such as 82.5 exactly, with no binary rounding, when it is compared or
    ''' stored.
    ''' </summary>
    Private act_Gewicht As Decimal
    Private aktuellerTag As String
    Private aktuellerZyklus As String
    Private neue_Parameter As Integer
    ''' <summary>
    ''' This reference is Nothing until a row is assigned, so any member access before that raises a
    ''' NullReferenceException.
    ''' </summary>
    Private neue_ParameterRow As DataRow
    ''' <summary>
    ''' Both node references start as Nothing and stay that way until a tree node is assigned; test
    ''' them before use.
    ''' </summary>
    Private currentnode As TreeNode
    Private oldNode As TreeNode
    ''' <summary>
    ''' These flags start as False when the control is created and keep their last value until code
    ''' resets them.
    ''' </summary>
    Private TreeChancedDate As Boolean
    Private KalenderChancedDate As Boolean
    Private mausclick As Boolean
    Private ComboChancedDate As Boolean
    ''' <summary>
    ''' The array is Nothing until it is created, so reading its Length or an element before
    ''' assignment fails.
    ''' </summary>
    Private col As TabPage()
    Private TabsVisible As Boolean

    ''' <summary>
    ''' Because these data objects are WithEvents, replacing an instance, for example after
    ''' switching cycles, moves every Handles-based handler to the new object and stops events from
    ''' the old one.
    ''' </summary>
    Friend WithEvents Trainingszyklen As Zyklen
    Friend WithEvents Datenreihe As ErnährungDaten
    Friend WithEvents currentZyklus As Zyklus
    Friend WithEvents T_Einheiten As Trainingseinheiten
    Friend WithEvents current_Tag As Trainingstag
    Friend WithEvents SupplementReihe As SupplementReihe
    Friend WithEvents SupplementReihe_ist As SupplementReihe
    Private old_Tag As Trainingstag
    Private clsHelper As Helper
    ''' <summary>
    ''' The embedded detail controls follow the same WithEvents rule: a newly created instance
    ''' assigned here receives the Handles handlers, and the previous instance no longer raises into
    ''' this class.
    ''' </summary>
    Friend WithEvents ctrlTrainingsdaten As ucTrainingsdaten
    Friend WithEvents ctrlAusdauer As ucAusdauer
    Friend WithEvents ctrlKraft As ucKraft
    Friend WithEvents ctrlSonstige As ucSonstige
    Friend WithEvents ctrlTE As ucTrainingseinheit
    ''' <summary>
    ''' An Event declared with no access modifier in a class is Public, so this event and
    ''' Übung_Gewechselt are as visible as TE_Gewechselt.
    ''' </summary>
    Event Tag_Gewechselt As Tag_GewechseltEventHandler
    Public Event TE_Gewechselt As TE_GewechseltEventHandler
    Event Übung_Gewechselt As Übung_GewechseltEventHandler
    Public Delegate Sub Tag_GewechseltEventHandler()
    Public Delegate Sub TE_GewechseltEventHandler()
    Public Delegate Sub Übung_GewechseltEventHandler()

    ''' <summary>
    ''' A Dim at class level declares a Private field, so these datasets are reachable only inside
    ''' ucTraining and start as Nothing.
    ''' </summary>
    Dim _daten As dsData
    Dim _datenVorlagen As dsVorlagen
#End Region
    ''' <summary>
    ''' This field is Private as well; it starts as Nothing rather than as an empty string, so
    ''' string members called on it fail until it is assigned.
    ''' </summary>
    Dim str As String
    Dim Tagebuchgeaendert As Boolean

#Region "Eigenschaften"
    ''' <summary>
    ''' MainForm sets the templates first, then the training data.
    ''' </summary>
    Public WriteOnly Property DatasetVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property

    Public WriteOnly Property Dataset() As dsData
        Set(ByVal value As dsData)
            _daten = value
        End Set
    End Property
#End Region

End Class
