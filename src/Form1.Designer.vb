Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložitUživatelskáNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OdhlásitSeBezUloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkončitProgramBezUloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OdhlásitSeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkončitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpravitÚčetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmazatÚčetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlovaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JednoduchýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PokročilýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TěžkýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestOriginálníchPísmenekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UživatelskyDefinovanýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpustitTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurovatTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PísmenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JednoduchýTestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PokročilýTetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TěžkýTeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
