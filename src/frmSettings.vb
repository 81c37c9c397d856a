' Declares the designer-generated half of a settings form built on frmFormBase. It holds the
' form's buttons, tab pages, grids, check boxes and custom picker controls, along with private
' state for a server list, a custom-command list and several flags. The constructor must run
' InitializeComponent before any control field is used, because every WithEvents field is Nothing
' until it is assigned. Dispose releases the components container and then always hands off to the
' base class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettings
    Inherits frmFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one of them moves its
    ''' Handles-clause event bindings from the old instance to the new one.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkCheckForUpdates As System.Windows.Forms.CheckBox
    Friend WithEvents cmbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents chkPlayScreenshotSound As System.Windows.Forms.CheckBox
    Friend WithEvents tabSettings As System.Windows.Forms.TabControl
    Friend WithEvents tabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabCustomCommands As System.Windows.Forms.TabPage
    Friend WithEvents tabDefaultValues As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdShapeColor As uctlColorDropDownButton
    Friend WithEvents cmdShapeLineWidth As uctlLineDropDownButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdTextColor As uctlColorDropDownButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkTextUnderline As uctlButton
    Friend WithEvents chkTextItalic As uctlButton
    Friend WithEvents chkTextBold As uctlButton
    Friend WithEvents cmbTextFont As uctlFontComboBox
    Friend WithEvents cmbTextSize As uctlFontSizeComboBox
    Friend WithEvents cmdShapeLineStyle As uctlLineStyleDropDownButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tabServer As System.Windows.Forms.TabPage
    Friend WithEvents gridServer As System.Windows.Forms.DataGridView
    Friend WithEvents cmdServerNew As System.Windows.Forms.Button
    Friend WithEvents cmdServerDelete As System.Windows.Forms.Button
    Friend WithEvents cmdServerEdit As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdCustomCommandDelete As System.Windows.Forms.Button
    Friend WithEvents cmdCustomCommandEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCustomCommandNew As System.Windows.Forms.Button
    Friend WithEvents gridCustomCommands As System.Windows.Forms.DataGridView
    Friend WithEvents uctlScreenshotShortcut As uctlShortcut
    Friend WithEvents uctlAreaScreenshotShortcut As uctlShortcut
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents tabUpdate As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUpdateProxyAddress As System.Windows.Forms.TextBox
    Friend WithEvents chkUpdateUseProxy As System.Windows.Forms.CheckBox
    Friend WithEvents numUpdateProxyPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkNoServerMessageAtStart As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdInvertedHighlightColor As uctlColorDropDownButton

    ''' <summary>
    ''' This is a typed list of clsServer, unlike the ArrayList below, whose items come back as
    ''' Object and must be cast when read.
    ''' </summary>
    Private mobjServerList As List(Of clsServer)
    Private mobjCustomCommandList As ArrayList
    ''' <summary>
    ''' This flag starts as True, while the other three flags begin as False, the Boolean default.
    ''' </summary>
    Private mblnInitialize As Boolean = True
    Private mblnRestartApplication As Boolean
    Private mblnChanged As Boolean
    Private mblnShowServerList As Boolean

    ''' <summary>
    ''' InitializeComponent must come first so that every control field holds a real control before
    ''' any other code in the form touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base cleanup runs whatever happens while the container is
        ' being released.
        Try
            ' components is Nothing when no container-owned components were created, and disposing
            ' is False on the finalizer path, where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This line is in Finally so the base form is still disposed even if disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
