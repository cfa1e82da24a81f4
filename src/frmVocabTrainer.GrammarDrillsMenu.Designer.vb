Partial Class frmVocabTrainer
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrammarDrillsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjectivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NounsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PossessivesModifiersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PronounsQuestionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ERVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IrregularVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComingSoon41ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComingSoon41ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ERVerbsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRVerbsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IrregularVerbsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundTensesToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EreVerbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleTensesToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem

End Class
