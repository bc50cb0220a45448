' Declares a Windows Forms window, its controls and data components, and the working state it
' keeps between event handlers. The constructor builds the controls through InitializeComponent,
' so every WithEvents field is Nothing until that call has run. The data pieces form a chain: a
' table adapter, a typed DataSet, a BindingSource and the controls that can bind to it. Dispose
' tears this down in a fixed order: first the components container, then the base form. The
' Imports make the SQL Server Compact and iTextSharp PDF types available by their short names.
Imports System.Data.SqlServerCe
Imports iTextSharp.text
Imports iTextSharp.text.pdf

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Stunden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components such as the tooltips and data components; it may stay
    ''' Nothing, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declaring controls WithEvents lets handler methods attach through a Handles clause;
    ''' replacing the field's object moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KalenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Typed DataSet holding the rows in memory; edits made here stay local until a table adapter
    ''' writes them back.
    ''' </summary>
    Friend WithEvents _MyDatabase_1DataSet As uberstunden._MyDatabase_1DataSet
    ''' <summary>
    ''' A BindingSource gives every control bound through it one shared current position, so the
    ''' grid, the text boxes and the navigator stay on the same row.
    ''' </summary>
    Friend WithEvents ÜberstundenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The generated adapter type is named überstundenTableAdapter, lower-case, while this field
    ''' starts with a capital Ü; code must use the type name exactly as declared.
    ''' </summary>
    Friend WithEvents ÜberstundenTableAdapter As uberstunden._MyDatabase_1DataSetTableAdapters.überstundenTableAdapter
    ''' <summary>
    ''' The TableAdapterManager can save changes for several adapters in one call, in an order that
    ''' respects the relations between tables.
    ''' </summary>
    Friend WithEvents TableAdapterManager As uberstunden._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kw As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Grid whose columns are the DataGridViewTextBoxColumn fields declared in this class.
    ''' </summary>
    Friend WithEvents ÜberstundenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WochentagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÜberstundenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotizenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArbeitzeitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Despite its name, SelectedItem is a label in the status strip, not a combo box selection.
    ''' </summary>
    Friend WithEvents SelectedItem As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' A BindingNavigator finds its standard move, position, count and delete items through its own
    ''' properties, so these buttons act on the binding source without handler code.
    ''' </summary>
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A save button placed on the navigator; unlike the standard items, the navigator does not
    ''' wire it up itself.
    ''' </summary>
    Friend WithEvents SpeichernToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents Zahl4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DatumToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents WochentagToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WochentagToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DatumToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NotizenToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NotizenToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotizenFensterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents AusblendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AuschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AusblendenToolStripMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WochentagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArbeitzeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜberstundenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotizenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zahl2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Class-level Dim is Private, so Bi is visible only inside this form; it starts at 0.
    ''' </summary>
    Dim Bi As Integer = 0   'Form1Bi Form1 aktiv
    ''' <summary>
    ''' These references to other windows are Friend, so code elsewhere in the assembly can reach
    ''' them; each is Nothing until an instance is assigned.
    ''' </summary>
    Friend oFrm2 As Form2   'Form2 aktive Form
    Friend Form3 As Dialog1 'Sicher
    Friend about As AboutBox1 'About
    Friend notiz As Notizen
    Friend Opti As Optionen

    ''' <summary>
    ''' Date is a value type, so testvariable never holds Nothing; before any assignment it holds
    ''' the default Date value.
    ''' </summary>
    Dim testvariable As Date ' Als Date, da immer ein Datum zurückgegeben wird!
    ''' <summary>
    ''' These strings start as Nothing, not as empty strings, until they are assigned.
    ''' </summary>
    Dim zeit1 As String
    Dim gesamt As String
    Dim bank As String
    ''' <summary>
    ''' All three counters start at 0, and each is a 32-bit Integer.
    ''' </summary>
    Dim suma, allst, allsum As Integer

    ''' <summary>
    ''' InitializeComponent must run before any control field is read; code placed above it would
    ''' find those fields still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its window handle and child controls
        ' even if disposing the container throws.
        Try
            ' The disposing flag is False when the call comes from the finalizer; other managed
            ' objects must not be touched then, so the container is only freed on an explicit
            ' Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call disposes the child controls and the window handle; the container has
            ' already been handled above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
