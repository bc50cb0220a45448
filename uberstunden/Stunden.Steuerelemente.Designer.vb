Partial Class Stunden
    Inherits System.Windows.Forms.Form

    Friend WithEvents NotizenToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents NotizenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Datum1ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents DatumToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Datum1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents KwToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents KWToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents KWToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents KwToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DatumToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Zahl1Label1 As System.Windows.Forms.Label
    Friend WithEvents Zahl3Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StundenabfragToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents StundenabfragToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FarbLabel1 As uberstunden.FarbLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FarbeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NotizenLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotizenSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlscsvSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlspdfSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ZwischenablageKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZwischenablageEinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZwischenablageMarkierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RückgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
