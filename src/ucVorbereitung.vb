' Designer-side declarations for a user control: several child controls and a timer, a drag flag,
' the current tree node, a dsVorlagen dataset field and four size constants; the constructor calls
' InitializeComponent, and Dispose releases the component container.
Imports System.ComponentModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucVorbereitung
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As IContainer

    Friend WithEvents TIÜbunglöschen As ToolStripMenuItem
    Friend WithEvents chkAutomatischspeichern As CheckBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Timer1 As Timer

#Region "Properties"
    Private dragnode As Boolean
    Private currentnode As TreeNode
    ''' <summary>
    ''' All four counts are fixed at 30 and, as Short constants, are compile-time values.
    ''' </summary>
    Private Const AnzTagesKat As Short = 30
    Private Const AnzErnaehrungskat As Short = 30
    Private Const AnzTageszustand As Short = 30
    Private Const AnzUebungseinheiten As Short = 30
    Private _data As dsVorlagen
#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True; the Nothing check covers a
        ' container that was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
