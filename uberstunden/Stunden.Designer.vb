Partial Class Stunden
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stunden))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FarbeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusblendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotizenLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotizenSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotizenFensterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlscsvSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlspdfSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusblendenToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WochentagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArbeitzeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PauseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberstundenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotizenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ÜberstundenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zahl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberstundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New _MyDatabase_1DataSet()
        Me.KwTextBox = New System.Windows.Forms.TextBox()
        Me.MonatTextBox = New System.Windows.Forms.TextBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.WochentagTextBox = New System.Windows.Forms.TextBox()
        Me.ÜberstundenTextBox = New System.Windows.Forms.TextBox()
        Me.NotizenTextBox = New System.Windows.Forms.TextBox()
        Me.ArbeitzeitTextBox = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SelectedItem = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RückgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AuschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZwischenablageKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZwischenablageEinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZwischenablageMarkierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.SpeichernToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Zahl4TextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DatumToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.WochentagToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WochentagToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.DatumToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.NotizenToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NotizenToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NotizenToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.NotizenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Datum1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.DatumToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DatumToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Datum1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.KwToolStrip = New System.Windows.Forms.ToolStrip()
        Me.KWToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.KWToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.KwToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StundenabfragToolStrip = New System.Windows.Forms.ToolStrip()
        Me.StundenabfragToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Zahl1Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Zahl3Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ÜberstundenTableAdapter = New uberstunden._MyDatabase_1DataSetTableAdapters.überstundenTableAdapter()
        Me.TableAdapterManager = New uberstunden._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.FarbLabel1 = New FarbLabel()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ÜberstundenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ÜberstundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.DatumToolStrip1.SuspendLayout()
        Me.NotizenToolStrip.SuspendLayout()
        Me.Datum1ToolStrip.SuspendLayout()
        Me.KwToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StundenabfragToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.OptionenToolStripMenuItem, Me.ToolStripMenuItem4, Me.SpeichernToolStripMenuItem, Me.AusblendenToolStripMenu, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 5)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(388, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KalenderToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        Me.DateiToolStripMenuItem.ToolTipText = "Datei für Notizen öffnen"
        '
        'KalenderToolStripMenuItem
        '
        Me.KalenderToolStripMenuItem.Image = My.Resources.Resources.calendar
        Me.KalenderToolStripMenuItem.Name = "KalenderToolStripMenuItem"
        Me.KalenderToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.KalenderToolStripMenuItem.Text = "&Kalender"
        Me.KalenderToolStripMenuItem.ToolTipText = "Kalender"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ExitToolStripMenuItem.ToolTipText = "Ende"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZeitenToolStripMenuItem, Me.FarbeToolStripMenuItem1, Me.AusblendenToolStripMenuItem})
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.OptionenToolStripMenuItem.Text = "&Optionen"
        '
        'ZeitenToolStripMenuItem
        '
        Me.ZeitenToolStripMenuItem.Image = My.Resources.Resources.calendar2
        Me.ZeitenToolStripMenuItem.Name = "ZeitenToolStripMenuItem"
        Me.ZeitenToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ZeitenToolStripMenuItem.Text = "&Zeiten"
        '
        'FarbeToolStripMenuItem1
        '
        Me.FarbeToolStripMenuItem1.Image = My.Resources.Resources.color_wheel
        Me.FarbeToolStripMenuItem1.Name = "FarbeToolStripMenuItem1"
        Me.FarbeToolStripMenuItem1.Size = New System.Drawing.Size(130, 22)
        Me.FarbeToolStripMenuItem1.Text = "&Farbe"
        '
        'AusblendenToolStripMenuItem
        '
        Me.AusblendenToolStripMenuItem.Image = My.Resources.Resources.flag_orange
        Me.AusblendenToolStripMenuItem.Name = "AusblendenToolStripMenuItem"
        Me.AusblendenToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.AusblendenToolStripMenuItem.Text = "&Einstellen"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotizenLadenToolStripMenuItem, Me.NotizenSpeichernToolStripMenuItem, Me.NotizenFensterToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(55, 20)
        Me.ToolStripMenuItem4.Text = "&Notizen"
        '
        'NotizenLadenToolStripMenuItem
        '
        Me.NotizenLadenToolStripMenuItem.Image = My.Resources.Resources.page_white_edit
        Me.NotizenLadenToolStripMenuItem.Name = "NotizenLadenToolStripMenuItem"
        Me.NotizenLadenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.NotizenLadenToolStripMenuItem.Text = "Notizen &laden"
        '
        'NotizenSpeichernToolStripMenuItem
        '
        Me.NotizenSpeichernToolStripMenuItem.Image = My.Resources.Resources.ico_alpha_Save2_16x16
        Me.NotizenSpeichernToolStripMenuItem.Name = "NotizenSpeichernToolStripMenuItem"
        Me.NotizenSpeichernToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.NotizenSpeichernToolStripMenuItem.Text = "Notizen &speichern"
        '
        'NotizenFensterToolStripMenuItem
        '
        Me.NotizenFensterToolStripMenuItem.Image = CType(resources.GetObject("NotizenFensterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NotizenFensterToolStripMenuItem.Name = "NotizenFensterToolStripMenuItem"
        Me.NotizenFensterToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.NotizenFensterToolStripMenuItem.Text = "Notizen &Fenster"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlscsvSpeichernToolStripMenuItem, Me.AlspdfSpeichernToolStripMenuItem})
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.SpeichernToolStripMenuItem.Text = "&Exportieren"
        '
        'AlscsvSpeichernToolStripMenuItem
        '
        Me.AlscsvSpeichernToolStripMenuItem.Image = My.Resources.Resources.page_excel
        Me.AlscsvSpeichernToolStripMenuItem.Name = "AlscsvSpeichernToolStripMenuItem"
        Me.AlscsvSpeichernToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AlscsvSpeichernToolStripMenuItem.Text = "Als .&csv exportieren"
        '
        'AlspdfSpeichernToolStripMenuItem
        '
        Me.AlspdfSpeichernToolStripMenuItem.Image = My.Resources.Resources.page_white_acrobat
        Me.AlspdfSpeichernToolStripMenuItem.Name = "AlspdfSpeichernToolStripMenuItem"
        Me.AlspdfSpeichernToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AlspdfSpeichernToolStripMenuItem.Text = "Als .&pdf exportieren"
        '
        'AusblendenToolStripMenu
        '
        Me.AusblendenToolStripMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MonatToolStripMenuItem, Me.DatumToolStripMenuItem, Me.WochentagToolStripMenuItem, Me.ArbeitzeitToolStripMenuItem, Me.PauseToolStripMenuItem, Me.ÜberstundenToolStripMenuItem, Me.NotizenToolStripMenuItem1})
        Me.AusblendenToolStripMenu.Name = "AusblendenToolStripMenu"
        Me.AusblendenToolStripMenu.Size = New System.Drawing.Size(101, 20)
        Me.AusblendenToolStripMenu.Text = "Spalten &anzeigen"
        '
        'MonatToolStripMenuItem
        '
        Me.MonatToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.MonatToolStripMenuItem.Name = "MonatToolStripMenuItem"
        Me.MonatToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MonatToolStripMenuItem.Text = "Monat"
        '
        'DatumToolStripMenuItem
        '
        Me.DatumToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.DatumToolStripMenuItem.Name = "DatumToolStripMenuItem"
        Me.DatumToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DatumToolStripMenuItem.Text = "Datum"
        '
        'WochentagToolStripMenuItem
        '
        Me.WochentagToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.WochentagToolStripMenuItem.Name = "WochentagToolStripMenuItem"
        Me.WochentagToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.WochentagToolStripMenuItem.Text = "Wochentag"
        '
        'ArbeitzeitToolStripMenuItem
        '
        Me.ArbeitzeitToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.ArbeitzeitToolStripMenuItem.Name = "ArbeitzeitToolStripMenuItem"
        Me.ArbeitzeitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ArbeitzeitToolStripMenuItem.Text = "Arbeitzeit"
        '
        'PauseToolStripMenuItem
        '
        Me.PauseToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.PauseToolStripMenuItem.Name = "PauseToolStripMenuItem"
        Me.PauseToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PauseToolStripMenuItem.Text = "Pause"
        '
        'ÜberstundenToolStripMenuItem
        '
        Me.ÜberstundenToolStripMenuItem.Image = My.Resources.Resources.flag_green
        Me.ÜberstundenToolStripMenuItem.Name = "ÜberstundenToolStripMenuItem"
        Me.ÜberstundenToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ÜberstundenToolStripMenuItem.Text = "Überstunden"
        '
        'NotizenToolStripMenuItem1
        '
        Me.NotizenToolStripMenuItem1.Image = My.Resources.Resources.flag_green
        Me.NotizenToolStripMenuItem1.Name = "NotizenToolStripMenuItem1"
        Me.NotizenToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.NotizenToolStripMenuItem1.Text = "Notizen"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Location = New System.Drawing.Point(396, 5)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Kw"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Kw"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Monat"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Monat"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Wochentag"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Wochentag"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Überstunden"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Überstunden"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Notizen"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Notizen"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 800
        '
        'Kw
        '
        Me.Kw.DataPropertyName = "Kw"
        Me.Kw.HeaderText = "Kw"
        Me.Kw.Name = "Kw"
        '
        'ÜberstundenDataGridView
        '
        Me.ÜberstundenDataGridView.AllowUserToAddRows = False
        Me.ÜberstundenDataGridView.AllowUserToResizeRows = False
        Me.ÜberstundenDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ÜberstundenDataGridView.AutoGenerateColumns = False
        Me.ÜberstundenDataGridView.BackgroundColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ÜberstundenDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ÜberstundenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ÜberstundenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.Zahl2, Me.Column1})
        Me.ÜberstundenDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ÜberstundenDataGridView.DataSource = Me.ÜberstundenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ÜberstundenDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ÜberstundenDataGridView.GridColor = System.Drawing.SystemColors.Control
        Me.ÜberstundenDataGridView.Location = New System.Drawing.Point(1, 67)
        Me.ÜberstundenDataGridView.Name = "ÜberstundenDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ÜberstundenDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ÜberstundenDataGridView.RowHeadersVisible = False
        Me.ÜberstundenDataGridView.RowHeadersWidth = 30
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.ÜberstundenDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ÜberstundenDataGridView.RowTemplate.Height = 17
        Me.ÜberstundenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ÜberstundenDataGridView.Size = New System.Drawing.Size(1013, 501)
        Me.ÜberstundenDataGridView.TabIndex = 151
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Kw"
        Me.DataGridViewTextBoxColumn7.FillWeight = 38.19096!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Kw"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Kalenderwoche"
        Me.DataGridViewTextBoxColumn7.Width = 38
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Monat"
        Me.DataGridViewTextBoxColumn8.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Monat"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "der Monat"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn9.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.ToolTipText = "das Datum"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Wochentag"
        Me.DataGridViewTextBoxColumn10.FillWeight = 86.87361!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Wochentag"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.ToolTipText = "der Wochentag"
        Me.DataGridViewTextBoxColumn10.Width = 87
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Arbeitzeit"
        Me.DataGridViewTextBoxColumn14.FillWeight = 220.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "Arbeitzeit"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.ToolTipText = "Die soll und ist Arbeitzeit"
        Me.DataGridViewTextBoxColumn14.Width = 220
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Zahl4"
        Me.DataGridViewTextBoxColumn12.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Pause"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Die soll und ist Pausenzeit"
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Überstunden"
        Me.DataGridViewTextBoxColumn11.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Überstunden"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.ToolTipText = "die geleisteten Überstunden"
        Me.DataGridViewTextBoxColumn11.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Notizen"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Notizen"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.ToolTipText = "eventuell gemachte Notizen"
        '
        'Zahl2
        '
        Me.Zahl2.DataPropertyName = "Zahl2"
        Me.Zahl2.HeaderText = "Zahl2"
        Me.Zahl2.Name = "Zahl2"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 19.07138!
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 10
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(223, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.ico_alpha_Save2_16x16
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItem1.Text = "alles &speichern"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.table_row_delete
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItem2.Text = "Zelle &löschen "
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.table_cell_delete
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItem3.Text = "&markierte Zellen löschen"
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
        'KwTextBox
        '
        Me.KwTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.KwTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Kw", True))
        Me.KwTextBox.Location = New System.Drawing.Point(70, 24)
        Me.KwTextBox.Name = "KwTextBox"
        Me.KwTextBox.ReadOnly = True
        Me.KwTextBox.Size = New System.Drawing.Size(63, 13)
        Me.KwTextBox.TabIndex = 0
        Me.KwTextBox.TabStop = False
        '
        'MonatTextBox
        '
        Me.MonatTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MonatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MonatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Monat", True))
        Me.MonatTextBox.Location = New System.Drawing.Point(70, 48)
        Me.MonatTextBox.Name = "MonatTextBox"
        Me.MonatTextBox.ReadOnly = True
        Me.MonatTextBox.Size = New System.Drawing.Size(63, 13)
        Me.MonatTextBox.TabIndex = 0
        Me.MonatTextBox.TabStop = False
        '
        'DatumTextBox
        '
        Me.DatumTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.DatumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Datum", True))
        Me.DatumTextBox.Location = New System.Drawing.Point(70, 74)
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.ReadOnly = True
        Me.DatumTextBox.Size = New System.Drawing.Size(63, 13)
        Me.DatumTextBox.TabIndex = 0
        Me.DatumTextBox.TabStop = False
        '
        'WochentagTextBox
        '
        Me.WochentagTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.WochentagTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WochentagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Wochentag", True))
        Me.WochentagTextBox.Location = New System.Drawing.Point(70, 99)
        Me.WochentagTextBox.Name = "WochentagTextBox"
        Me.WochentagTextBox.ReadOnly = True
        Me.WochentagTextBox.Size = New System.Drawing.Size(63, 13)
        Me.WochentagTextBox.TabIndex = 0
        Me.WochentagTextBox.TabStop = False
        '
        'ÜberstundenTextBox
        '
        Me.ÜberstundenTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ÜberstundenTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ÜberstundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Überstunden", True))
        Me.ÜberstundenTextBox.Location = New System.Drawing.Point(209, 24)
        Me.ÜberstundenTextBox.Name = "ÜberstundenTextBox"
        Me.ÜberstundenTextBox.ReadOnly = True
        Me.ÜberstundenTextBox.Size = New System.Drawing.Size(172, 13)
        Me.ÜberstundenTextBox.TabIndex = 0
        Me.ÜberstundenTextBox.TabStop = False
        '
        'NotizenTextBox
        '
        Me.NotizenTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.NotizenTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NotizenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Notizen", True))
        Me.NotizenTextBox.Location = New System.Drawing.Point(209, 74)
        Me.NotizenTextBox.Name = "NotizenTextBox"
        Me.NotizenTextBox.ReadOnly = True
        Me.NotizenTextBox.Size = New System.Drawing.Size(172, 13)
        Me.NotizenTextBox.TabIndex = 0
        Me.NotizenTextBox.TabStop = False
        '
        'ArbeitzeitTextBox
        '
        Me.ArbeitzeitTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ArbeitzeitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ArbeitzeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Arbeitzeit", True))
        Me.ArbeitzeitTextBox.Location = New System.Drawing.Point(209, 48)
        Me.ArbeitzeitTextBox.Name = "ArbeitzeitTextBox"
        Me.ArbeitzeitTextBox.ReadOnly = True
        Me.ArbeitzeitTextBox.Size = New System.Drawing.Size(172, 13)
        Me.ArbeitzeitTextBox.TabIndex = 0
        Me.ArbeitzeitTextBox.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectedItem, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 780)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1014, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "SelectedItem"
        '
        'SelectedItem
        '
        Me.SelectedItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SelectedItem.Name = "SelectedItem"
        Me.SelectedItem.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(999, 17)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.ForeColor = System.Drawing.Color.Red
        Me.label6.Location = New System.Drawing.Point(279, 41)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(35, 13)
        Me.label6.TabIndex = 1
        Me.label6.Text = "label6"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(961, 46)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.WordWrap = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.AcceptsTab = True
        Me.RichTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.RichTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Notizen", True))
        Me.RichTextBox2.Location = New System.Drawing.Point(676, 574)
        Me.RichTextBox2.MaxLength = 999
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(338, 160)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = ""
        Me.ToolTip2.SetToolTip(Me.RichTextBox2, "NotizenBox")
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RückgToolStripMenuItem, Me.ToolStripSeparator1, Me.AuschneidenToolStripMenuItem, Me.ZwischenablageKopierenToolStripMenuItem, Me.ZwischenablageEinfügenToolStripMenuItem, Me.ZwischenablageMarkierenToolStripMenuItem, Me.ToolStripSeparator2, Me.LöschenToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(157, 148)
        '
        'RückgToolStripMenuItem
        '
        Me.RückgToolStripMenuItem.Image = My.Resources.Resources.table_refresh
        Me.RückgToolStripMenuItem.Name = "RückgToolStripMenuItem"
        Me.RückgToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RückgToolStripMenuItem.Text = "&rückgängig"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'AuschneidenToolStripMenuItem
        '
        Me.AuschneidenToolStripMenuItem.Image = My.Resources.Resources.calendar2
        Me.AuschneidenToolStripMenuItem.Name = "AuschneidenToolStripMenuItem"
        Me.AuschneidenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AuschneidenToolStripMenuItem.Text = "&ausschneiden"
        '
        'ZwischenablageKopierenToolStripMenuItem
        '
        Me.ZwischenablageKopierenToolStripMenuItem.Image = My.Resources.Resources.cut1
        Me.ZwischenablageKopierenToolStripMenuItem.Name = "ZwischenablageKopierenToolStripMenuItem"
        Me.ZwischenablageKopierenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ZwischenablageKopierenToolStripMenuItem.Text = "&kopieren"
        '
        'ZwischenablageEinfügenToolStripMenuItem
        '
        Me.ZwischenablageEinfügenToolStripMenuItem.Image = My.Resources.Resources.paste
        Me.ZwischenablageEinfügenToolStripMenuItem.Name = "ZwischenablageEinfügenToolStripMenuItem"
        Me.ZwischenablageEinfügenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ZwischenablageEinfügenToolStripMenuItem.Text = "&einfügen"
        '
        'ZwischenablageMarkierenToolStripMenuItem
        '
        Me.ZwischenablageMarkierenToolStripMenuItem.Image = My.Resources.Resources.logview
        Me.ZwischenablageMarkierenToolStripMenuItem.Name = "ZwischenablageMarkierenToolStripMenuItem"
        Me.ZwischenablageMarkierenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ZwischenablageMarkierenToolStripMenuItem.Text = "alles &markieren"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(153, 6)
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.LöschenToolStripMenuItem.Text = "l&öschen"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BackColor = System.Drawing.SystemColors.Control
        Me.BindingNavigator1.BindingSource = Me.ÜberstundenBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.SpeichernToolStripButton1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 32)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Padding = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BindingNavigator1.Size = New System.Drawing.Size(254, 25)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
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
        'SpeichernToolStripButton1
        '
        Me.SpeichernToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpeichernToolStripButton1.Image = CType(resources.GetObject("SpeichernToolStripButton1.Image"), System.Drawing.Image)
        Me.SpeichernToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpeichernToolStripButton1.Name = "SpeichernToolStripButton1"
        Me.SpeichernToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.SpeichernToolStripButton1.Text = "&Speichern"
        '
        'Zahl4TextBox
        '
        Me.Zahl4TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Zahl4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Zahl4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Zahl4", True))
        Me.Zahl4TextBox.Location = New System.Drawing.Point(209, 99)
        Me.Zahl4TextBox.Name = "Zahl4TextBox"
        Me.Zahl4TextBox.ReadOnly = True
        Me.Zahl4TextBox.Size = New System.Drawing.Size(172, 13)
        Me.Zahl4TextBox.TabIndex = 0
        Me.Zahl4TextBox.TabStop = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Image = My.Resources.Resources.ico_alpha_Save2_16x16
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(926, 738)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&Speichern"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip2.SetToolTip(Me.Button3, "Alles speichern")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Image = My.Resources.Resources.ico_alpha_NewApp_16x16
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(676, 738)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "&Notizen Aktualisieren"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip2.SetToolTip(Me.Button1, "Notizen aktualisieren")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button2.Image = My.Resources.Resources.calendar
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button2.Location = New System.Drawing.Point(505, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&Kalender"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip2.SetToolTip(Me.Button2, "Dreh und Angelpunkt")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button6.Image = My.Resources.Resources.page_white_edit
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.Location = New System.Drawing.Point(3, 140)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(245, 23)
        Me.Button6.TabIndex = 184
        Me.Button6.Text = "&Alles Aktualisieren"
        Me.ToolTip2.SetToolTip(Me.Button6, "Aktualisieren um die gesamt Stunden und Überstunden aufzufrischen")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DatumToolStrip1
        '
        Me.DatumToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.DatumToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.DatumToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DatumToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WochentagToolStripLabel, Me.WochentagToolStripTextBox, Me.DatumToolStripButton1})
        Me.DatumToolStrip1.Location = New System.Drawing.Point(3, 40)
        Me.DatumToolStrip1.Name = "DatumToolStrip1"
        Me.DatumToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DatumToolStrip1.Size = New System.Drawing.Size(221, 25)
        Me.DatumToolStrip1.TabIndex = 187
        Me.DatumToolStrip1.Text = "DatumToolStrip1"
        '
        'WochentagToolStripLabel
        '
        Me.WochentagToolStripLabel.Name = "WochentagToolStripLabel"
        Me.WochentagToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.WochentagToolStripLabel.Text = ":Wochentag"
        '
        'WochentagToolStripTextBox
        '
        Me.WochentagToolStripTextBox.Name = "WochentagToolStripTextBox"
        Me.WochentagToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.WochentagToolStripTextBox.ToolTipText = "Wochentag zum suchen eingeben"
        '
        'DatumToolStripButton1
        '
        Me.DatumToolStripButton1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DatumToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DatumToolStripButton1.Name = "DatumToolStripButton1"
        Me.DatumToolStripButton1.Size = New System.Drawing.Size(50, 22)
        Me.DatumToolStripButton1.Text = "Suchen:"
        '
        'NotizenToolStrip
        '
        Me.NotizenToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.NotizenToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.NotizenToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.NotizenToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotizenToolStripLabel, Me.NotizenToolStripTextBox, Me.NotizenToolStripButton})
        Me.NotizenToolStrip.Location = New System.Drawing.Point(3, 65)
        Me.NotizenToolStrip.Name = "NotizenToolStrip"
        Me.NotizenToolStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NotizenToolStrip.Size = New System.Drawing.Size(222, 25)
        Me.NotizenToolStrip.TabIndex = 189
        Me.NotizenToolStrip.Text = "NotizenToolStrip"
        '
        'NotizenToolStripLabel
        '
        Me.NotizenToolStripLabel.Name = "NotizenToolStripLabel"
        Me.NotizenToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.NotizenToolStripLabel.Text = ":Notizen"
        '
        'NotizenToolStripTextBox
        '
        Me.NotizenToolStripTextBox.Name = "NotizenToolStripTextBox"
        Me.NotizenToolStripTextBox.Size = New System.Drawing.Size(120, 25)
        Me.NotizenToolStripTextBox.ToolTipText = "Notizenfragmente zum suchen eingeben"
        '
        'NotizenToolStripButton
        '
        Me.NotizenToolStripButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NotizenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NotizenToolStripButton.Name = "NotizenToolStripButton"
        Me.NotizenToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.NotizenToolStripButton.Text = "Suchen:"
        '
        'Datum1ToolStrip
        '
        Me.Datum1ToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.Datum1ToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.Datum1ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Datum1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatumToolStripLabel, Me.DatumToolStripTextBox, Me.Datum1ToolStripButton})
        Me.Datum1ToolStrip.Location = New System.Drawing.Point(3, 90)
        Me.Datum1ToolStrip.Name = "Datum1ToolStrip"
        Me.Datum1ToolStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Datum1ToolStrip.Size = New System.Drawing.Size(222, 25)
        Me.Datum1ToolStrip.TabIndex = 191
        Me.Datum1ToolStrip.Text = "Datum1ToolStrip"
        '
        'DatumToolStripLabel
        '
        Me.DatumToolStripLabel.Name = "DatumToolStripLabel"
        Me.DatumToolStripLabel.Size = New System.Drawing.Size(42, 22)
        Me.DatumToolStripLabel.Text = ":Datum"
        '
        'DatumToolStripTextBox
        '
        Me.DatumToolStripTextBox.Name = "DatumToolStripTextBox"
        Me.DatumToolStripTextBox.Size = New System.Drawing.Size(125, 25)
        Me.DatumToolStripTextBox.ToolTipText = "Datum zum suchen eingeben  Form=(01.01.2008)"
        '
        'Datum1ToolStripButton
        '
        Me.Datum1ToolStripButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Datum1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Datum1ToolStripButton.Name = "Datum1ToolStripButton"
        Me.Datum1ToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.Datum1ToolStripButton.Text = "Suchen:"
        '
        'KwToolStrip
        '
        Me.KwToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.KwToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.KwToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.KwToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KWToolStripLabel, Me.KWToolStripTextBox, Me.KwToolStripButton})
        Me.KwToolStrip.Location = New System.Drawing.Point(3, 15)
        Me.KwToolStrip.Name = "KwToolStrip"
        Me.KwToolStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.KwToolStrip.Size = New System.Drawing.Size(221, 25)
        Me.KwToolStrip.TabIndex = 193
        Me.KwToolStrip.Text = "KwToolStrip"
        '
        'KWToolStripLabel
        '
        Me.KWToolStripLabel.Name = "KWToolStripLabel"
        Me.KWToolStripLabel.Size = New System.Drawing.Size(84, 22)
        Me.KWToolStripLabel.Text = ":Kalenderwoche"
        '
        'KWToolStripTextBox
        '
        Me.KWToolStripTextBox.Name = "KWToolStripTextBox"
        Me.KWToolStripTextBox.Size = New System.Drawing.Size(82, 25)
        Me.KWToolStripTextBox.ToolTipText = "Kalenderwoche zum suchen eingeben"
        '
        'KwToolStripButton
        '
        Me.KwToolStripButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.KwToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KwToolStripButton.Name = "KwToolStripButton"
        Me.KwToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.KwToolStripButton.Text = "Suchen:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Datum1ToolStrip)
        Me.GroupBox1.Controls.Add(Me.StundenabfragToolStrip)
        Me.GroupBox1.Controls.Add(Me.KwToolStrip)
        Me.GroupBox1.Controls.Add(Me.NotizenToolStrip)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.DatumToolStrip1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(1, 568)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 166)
        Me.GroupBox1.TabIndex = 194
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Finden"
        '
        'StundenabfragToolStrip
        '
        Me.StundenabfragToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.StundenabfragToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StundenabfragToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.StundenabfragToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StundenabfragToolStripButton})
        Me.StundenabfragToolStrip.Location = New System.Drawing.Point(3, 115)
        Me.StundenabfragToolStrip.Name = "StundenabfragToolStrip"
        Me.StundenabfragToolStrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StundenabfragToolStrip.Size = New System.Drawing.Size(245, 25)
        Me.StundenabfragToolStrip.TabIndex = 204
        Me.StundenabfragToolStrip.Text = "StundenabfragToolStrip"
        '
        'StundenabfragToolStripButton
        '
        Me.StundenabfragToolStripButton.Name = "StundenabfragToolStripButton"
        Me.StundenabfragToolStripButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StundenabfragToolStripButton.Size = New System.Drawing.Size(177, 22)
        Me.StundenabfragToolStripButton.Text = "                   Überstunden abfragen"
        Me.StundenabfragToolStripButton.ToolTipText = "Überstunden abfragen"
        '
        'Zahl1Label1
        '
        Me.Zahl1Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Zahl1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Zahl1", True))
        Me.Zahl1Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Zahl1Label1.Location = New System.Drawing.Point(458, 10)
        Me.Zahl1Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Zahl1Label1.Name = "Zahl1Label1"
        Me.Zahl1Label1.Size = New System.Drawing.Size(1, 1)
        Me.Zahl1Label1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.FarbLabel1)
        Me.Panel1.Controls.Add(Me.DatumTextBox)
        Me.Panel1.Controls.Add(Me.WochentagTextBox)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Zahl4TextBox)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.MonatTextBox)
        Me.Panel1.Controls.Add(Me.KwTextBox)
        Me.Panel1.Controls.Add(Me.ArbeitzeitTextBox)
        Me.Panel1.Controls.Add(Me.NotizenTextBox)
        Me.Panel1.Controls.Add(Me.ÜberstundenTextBox)
        Me.Panel1.Location = New System.Drawing.Point(270, 574)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 118)
        Me.Panel1.TabIndex = 198
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Location = New System.Drawing.Point(39, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "KW:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Location = New System.Drawing.Point(166, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Pause:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Location = New System.Drawing.Point(160, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Notizen:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Location = New System.Drawing.Point(153, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Arbeitzeit:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Location = New System.Drawing.Point(136, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Überstunden:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Location = New System.Drawing.Point(1, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Wochentag:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(26, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Datum:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(27, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Monat:"
        '
        'Zahl3Label2
        '
        Me.Zahl3Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Zahl3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Zahl3", True))
        Me.Zahl3Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Zahl3Label2.Location = New System.Drawing.Point(458, 10)
        Me.Zahl3Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Zahl3Label2.Name = "Zahl3Label2"
        Me.Zahl3Label2.Size = New System.Drawing.Size(1, 1)
        Me.Zahl3Label2.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(961, 2)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        Me.TextBox2.WordWrap = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(887, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Überstunden:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(894, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Ist-Stunden:"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(804, 2)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(78, 20)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.WordWrap = False
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(804, 46)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(78, 20)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(737, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Ist-Stunden:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(730, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Überstunden:"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Location = New System.Drawing.Point(961, 24)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(51, 20)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.TabStop = False
        Me.TextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(888, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Soll-Stunden:"
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Location = New System.Drawing.Point(804, 24)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(78, 20)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox6.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(731, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Soll-Stunden:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(658, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "(100%)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ÜberstundenBindingSource, "Zahl2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Control
        Me.Label17.Location = New System.Drawing.Point(458, 12)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(1, 1)
        Me.Label17.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(409, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 209
        Me.PictureBox1.TabStop = False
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
        'FarbLabel1
        '
        Me.FarbLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.FarbLabel1.BackColor = System.Drawing.SystemColors.Window
        Me.FarbLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarbLabel1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FarbLabel1.Location = New System.Drawing.Point(0, 0)
        Me.FarbLabel1.Name = "FarbLabel1"
        Me.FarbLabel1.Size = New System.Drawing.Size(390, 12)
        Me.FarbLabel1.TabIndex = 0
        '
        'Stunden
        '
        Me.AccessibleName = ""
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1014, 802)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ÜberstundenDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Zahl3Label2)
        Me.Controls.Add(Me.Zahl1Label1)
        Me.Controls.Add(Me.Label17)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "Stunden"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stunden 2010"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ÜberstundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ÜberstundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.DatumToolStrip1.ResumeLayout(False)
        Me.DatumToolStrip1.PerformLayout()
        Me.NotizenToolStrip.ResumeLayout(False)
        Me.NotizenToolStrip.PerformLayout()
        Me.Datum1ToolStrip.ResumeLayout(False)
        Me.Datum1ToolStrip.PerformLayout()
        Me.KwToolStrip.ResumeLayout(False)
        Me.KwToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StundenabfragToolStrip.ResumeLayout(False)
        Me.StundenabfragToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
