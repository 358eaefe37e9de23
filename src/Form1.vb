' Declares the main window's designer part: its controls, app meta text, settings file paths, the
' highlight color, an autocomplete list and three matching sets of undo state. The constructor
' builds the controls, and Dispose releases the component container before the base form.
Imports FocusedTBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListViewG1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TUndoT1 As System.Windows.Forms.Timer
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Meta information
    Public CompanyFolder As String = "BelteZo"
    Public AppFolder As String = "KeyMux"
    Public AppTitle As String = "KeyMux"
    Public AppVersion As String = "1.0.0b"
    Public AppCopyright As String = "2012 © BelteZo"
    ''' <summary>
    ''' Field initializers run in declaration order, so AppTitle must stay above this line;
    ''' otherwise it is still Nothing here and the text starts with " is a".
    ''' </summary>
    Public AppDescription As String = AppTitle + " is a simple Windows application that can help the user come up with a bunch of name candidates by combining keywords."


    Public settingsxml0 As String 'the path of setting.xml, for every form.
    Public settingsxml2 As String 'the path of GroupData1.xml, the keyword groups.
    Public settingsxml3 As String 'the path of GroupData2.xml, the groups' keywords.
    ''' <summary>
    ''' The three-argument overload gives an opaque color with red 255, green 192 and blue 192.
    ''' </summary>
    Dim Color1 As Color = Color.FromArgb(255, 192, 192) 'Value of the highlight color
    Dim AutoCollection As New AutoCompleteStringCollection
    ''' <summary>
    ''' The arrays stay Nothing until first sized; positions start at 0 and flags at False.
    ''' </summary>
    Dim UndoTableZ1() As UnDnZ1, UndoPossitionZ1 As Long, TextPossitionZ1 As Long, TextchangeFlagZ1 As Boolean
    Dim UndoTableZ2() As UnDnZ2, UndoPossitionZ2 As Long, TextPossitionZ2 As Long, TextchangeFlagZ2 As Boolean
    Dim UndoTableZ3() As UnDnZ3, UndoPossitionZ3 As Long, TextPossitionZ3 As Long, TextchangeFlagZ3 As Boolean

    ''' <summary>
    ''' Field initializers above have already run when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose, not from finalization, and are
            ' skipped when never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
