<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notizen
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Notizen))
        Me.ÜberstundenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ÜberstundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New uberstunden._MyDatabase_1DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.DatumTextBox = New System.Windows.Forms.TextBox
        Me.WochentagTextBox = New System.Windows.Forms.TextBox
        Me.ÜberstundenTextBox = New System.Windows.Forms.TextBox
        Me.ArbeitzeitTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button3 = New System.Windows.Forms.Button
        Me.ÜberstundenTableAdapter = New uberstunden._MyDatabase_1DataSetTableAdapters.überstundenTableAdapter
        Me.TableAdapterManager = New uberstunden._MyDatabase_1DataSetTableAdapters.TableAdapterManager
        Me.MonatLabel1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ExtendedRichTextBox1 = New uberstunden.ExtendedRichTextBox
        Me.FarbLabel1 = New uberstunden.FarbLabel
        CType(Me.ÜberstundenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ÜberstundenBindingNavigator.SuspendLayout()
        CType(Me.ÜberstundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ÜberstundenBindingNavigator
        '
        Me.ÜberstundenBindingNavigator.AddNewItem = Nothing
        Me.ÜberstundenBindingNavigator.BackColor = System.Drawing.SystemColors.Control
        Me.ÜberstundenBindingNavigator.BindingSource = Me.ÜberstundenBindingSource
        Me.ÜberstundenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ÜberstundenBindingNavigator.DeleteItem = Nothing
        Me.ÜberstundenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ÜberstundenBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ÜberstundenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.ÜberstundenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ÜberstundenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ÜberstundenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ÜberstundenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ÜberstundenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ÜberstundenBindingNavigator.Name = "ÜberstundenBindingNavigator"
        Me.ÜberstundenBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.ÜberstundenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ÜberstundenBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ÜberstundenBindingNavigator.Size = New System.Drawing.Size(202, 25)
        Me.ÜberstundenBindingNavigator.TabIndex = 2
        Me.ÜberstundenBindingNavigator.Text = "BindingNavigator1"
        '
        'ÜberstundenBindingSource
        '
        Me.ÜberstundenBindingSource.DataMember = "überstunden"
        Me.ÜberstundenBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'DatumTextBox
        '
        Me.DatumTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DatumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Datum", True))
        Me.DatumTextBox.ForeColor = System.Drawing.Color.Red
        Me.DatumTextBox.Location = New System.Drawing.Point(5, 33)
        Me.DatumTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.ReadOnly = True
        Me.DatumTextBox.Size = New System.Drawing.Size(69, 13)
        Me.DatumTextBox.TabIndex = 5
        Me.DatumTextBox.TabStop = False
        '
        'WochentagTextBox
        '
        Me.WochentagTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WochentagTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WochentagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Wochentag", True))
        Me.WochentagTextBox.Location = New System.Drawing.Point(74, 33)
        Me.WochentagTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.WochentagTextBox.Name = "WochentagTextBox"
        Me.WochentagTextBox.ReadOnly = True
        Me.WochentagTextBox.Size = New System.Drawing.Size(69, 13)
        Me.WochentagTextBox.TabIndex = 4
        Me.WochentagTextBox.TabStop = False
        '
        'ÜberstundenTextBox
        '
        Me.ÜberstundenTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ÜberstundenTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ÜberstundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Überstunden", True))
        Me.ÜberstundenTextBox.Location = New System.Drawing.Point(143, 33)
        Me.ÜberstundenTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.ÜberstundenTextBox.Name = "ÜberstundenTextBox"
        Me.ÜberstundenTextBox.ReadOnly = True
        Me.ÜberstundenTextBox.Size = New System.Drawing.Size(125, 13)
        Me.ÜberstundenTextBox.TabIndex = 3
        Me.ÜberstundenTextBox.TabStop = False
        '
        'ArbeitzeitTextBox
        '
        Me.ArbeitzeitTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArbeitzeitTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArbeitzeitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ArbeitzeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Arbeitzeit", True))
        Me.ArbeitzeitTextBox.Location = New System.Drawing.Point(268, 33)
        Me.ArbeitzeitTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.ArbeitzeitTextBox.Name = "ArbeitzeitTextBox"
        Me.ArbeitzeitTextBox.ReadOnly = True
        Me.ArbeitzeitTextBox.Size = New System.Drawing.Size(159, 13)
        Me.ArbeitzeitTextBox.TabIndex = 2
        Me.ArbeitzeitTextBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(5, 193)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 23)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "&Öffnen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(115, 193)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "&Speichern unter"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(328, 193)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 23)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "&Tabelle speichern"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ÜberstundenTableAdapter
        '
        Me.ÜberstundenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.überstundenTableAdapter = Me.ÜberstundenTableAdapter
        Me.TableAdapterManager.UpdateOrder = uberstunden._MyDatabase_1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MonatLabel1
        '
        Me.MonatLabel1.AutoSize = True
        Me.MonatLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Monat", True))
        Me.MonatLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonatLabel1.ForeColor = System.Drawing.Color.Red
        Me.MonatLabel1.Location = New System.Drawing.Point(247, 3)
        Me.MonatLabel1.Name = "MonatLabel1"
        Me.MonatLabel1.Size = New System.Drawing.Size(78, 25)
        Me.MonatLabel1.TabIndex = 0
        Me.MonatLabel1.Text = "januar"
        Me.MonatLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(373, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'ExtendedRichTextBox1
        '
        Me.ExtendedRichTextBox1.AcceptsTab = True
        Me.ExtendedRichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExtendedRichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Notizen", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ExtendedRichTextBox1.EnableAutoDragDrop = True
        Me.ExtendedRichTextBox1.Location = New System.Drawing.Point(2, 68)
        Me.ExtendedRichTextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtendedRichTextBox1.MaxLength = 999
        Me.ExtendedRichTextBox1.Name = "ExtendedRichTextBox1"
        Me.ExtendedRichTextBox1.Size = New System.Drawing.Size(429, 122)
        Me.ExtendedRichTextBox1.TabIndex = 34
        Me.ExtendedRichTextBox1.Text = ""
        '
        'FarbLabel1
        '
        Me.FarbLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FarbLabel1.BackColor = System.Drawing.Color.White
        Me.FarbLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarbLabel1.ForeColor = System.Drawing.Color.Green
        Me.FarbLabel1.Location = New System.Drawing.Point(2, 51)
        Me.FarbLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FarbLabel1.Name = "FarbLabel1"
        Me.FarbLabel1.Size = New System.Drawing.Size(429, 19)
        Me.FarbLabel1.TabIndex = 0
        Me.FarbLabel1.Text = "Notizen"
        '
        'Notizen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 218)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MonatLabel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ExtendedRichTextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DatumTextBox)
        Me.Controls.Add(Me.WochentagTextBox)
        Me.Controls.Add(Me.ÜberstundenTextBox)
        Me.Controls.Add(Me.ArbeitzeitTextBox)
        Me.Controls.Add(Me.ÜberstundenBindingNavigator)
        Me.Controls.Add(Me.FarbLabel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Notizen"
        Me.Text = "Notizen"
        Me.TopMost = True
        CType(Me.ÜberstundenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ÜberstundenBindingNavigator.ResumeLayout(False)
        Me.ÜberstundenBindingNavigator.PerformLayout()
        CType(Me.ÜberstundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FarbLabel1 As uberstunden.FarbLabel
    Friend WithEvents _MyDatabase_1DataSet As uberstunden._MyDatabase_1DataSet
    Friend WithEvents ÜberstundenTableAdapter As uberstunden._MyDatabase_1DataSetTableAdapters.überstundenTableAdapter
    Friend WithEvents TableAdapterManager As uberstunden._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ÜberstundenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WochentagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÜberstundenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArbeitzeitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ExtendedRichTextBox1 As uberstunden.ExtendedRichTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ÜberstundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonatLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
