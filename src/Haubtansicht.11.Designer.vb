Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label26 As Windows.Forms.Label
    Friend WithEvents Lab_VoltAvg As Windows.Forms.Label
    Friend WithEvents Label28 As Windows.Forms.Label
    Friend WithEvents Lab_koptertyp As Windows.Forms.Label
    Friend WithEvents Label27 As Windows.Forms.Label
    Friend WithEvents Lab_Datcon As Windows.Forms.Label
    Friend WithEvents Label36 As Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem16 As Windows.Forms.ToolStripSeparator
    Friend WithEvents VerlangsamenToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Zeitlupe1100ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
End Class
