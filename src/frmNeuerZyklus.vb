' Designer-side half of a Windows Forms dialog: it declares the controls (a tree view, a button,
' group boxes, text boxes, labels, data-grid columns, two context menus each with one menu item,
' and a binding source) together with the private state fields that the form's other partial code
' works with. The constructor calls InitializeComponent, so every control field is set before any
' other code touches it. Dispose releases the components container and then hands the rest of the
' cleanup to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNeuerZyklus
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler elsewhere in the class that names
    ''' them in a Handles clause is attached automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents trvSupplementeTag As System.Windows.Forms.TreeView
    Friend WithEvents btnFertig As System.Windows.Forms.Button
    Friend WithEvents SupplementeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStatuspage1 As System.Windows.Forms.Label
    Friend WithEvents lblInfoPage2 As System.Windows.Forms.Label
    Friend WithEvents lblInfoPage3 As System.Windows.Forms.Label
    Friend WithEvents lblInfoPage4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Errorlabel_Minus As System.Windows.Forms.Label
    Friend WithEvents lblDurchschnitt_Ernährung As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDurchschnitt_KH As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDurchschnitt_Eiweiß As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblDurchschnitt_Fett As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblMaximumWert As System.Windows.Forms.Label
    ''' <summary>
    ''' These column fields only hold references; which grid they belong to and what they bind to is
    ''' set wherever the form is built.
    ''' </summary>
    Friend WithEvents TagesKategorie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KategoriesollDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ErnährungkcalSollDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KohlenhydrategsollDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EiweißgkgSollDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblGesamt_KH As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblGesamt_Eiweiß As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblGesamt_Fett As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblGesamt_kcal As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbl_Durchschnitt_EW As System.Windows.Forms.Label
    ''' <summary>
    ''' Each context menu has one item field of its own, so the two handlers can be told apart by
    ''' field rather than by caption.
    ''' </summary>
    Friend WithEvents CMenuEinheiten As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMenuSupplemente As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LöschenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Both flags start False on every new form instance, so any check on them sees False until
    ''' code sets them.
    ''' </summary>
    Dim weiter As Boolean = False
    Dim weiter1 As Boolean = False
    Dim dragintern As Boolean = False
    ''' <summary>
    ''' Integer default is 0 until something assigns the current ID.
    ''' </summary>
    Dim actZyklusID As Integer
    Dim clsHelper As Helper
    Dim daten As ErnährungsDatenReihen
    ''' <summary>
    ''' WithEvents here lets this class handle events raised by the assigned object; replacing the
    ''' object detaches the old handlers and attaches the new ones.
    ''' </summary>
    Dim WithEvents datenreihe As ErnährungDaten
    Dim clszyklen As Zyklen
    ''' <summary>
    ''' Decimal fields default to 0, so any division by them must come after they are assigned.
    ''' </summary>
    Dim Gewicht As Decimal
    Dim Gewicht_Sportler As Decimal
    ''' <summary>
    ''' Field initializers run before the constructor body, so this resource text is already loaded
    ''' when InitializeComponent runs.
    ''' </summary>
    Dim txtDatenübernahme As String = My.Resources.Meldung_Daten_gesperrt
    Dim currentTE_Node As TreeNode
    Dim currentSupp_Node As TreeNode
    Dim _clsZyklen As Zyklen
    Dim _daten As dsData
    Dim _datenVorlagen As dsVorlagen

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
    End Sub

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container-owned component was created, and when
        ' disposing is False (the finalizer path) managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call still runs on both paths, so the form and its child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub
End Class
