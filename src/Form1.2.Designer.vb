Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistraceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdBuxorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdCashorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdverCashnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuxtoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuxGalorecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Clix4CoinscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClixHitscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CliXnCASHcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClixSencecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaddyBuxcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonkeyMailscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglandBuxorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtremeAdsnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkGrandcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaidvgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayClicksnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
